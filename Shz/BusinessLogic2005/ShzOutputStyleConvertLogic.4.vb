' Copies a return's data from the first row of T_ShzShinkokushoKani in the shared dataResultDs
' dataset into the first row of T_Shz8perShinkokushoKani in the same dataset. The single method
' takes no arguments and returns nothing, so both tables must already hold their rows before it
' runs, and the result is visible only through dataResultDs. Most columns pass across unchanged
' together with their Kbn companion. A fixed group of target Kbn flags is forced to False, the two
' Blank amounts feed the 6_3P columns, and both ChihoShohizei amounts are cleared to null.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "メンバ変数"

#End Region

#Region "Privateメソッド"

#Region "同一テーブル間Move関連"

    ''' <summary>
    ''' Overwrites the target row in place rather than adding a row, so existing values in target
    ''' columns that are not assigned here stay as they were. Because the typed rows are edited
    ''' through ADO.NET, an Unchanged target row becomes Modified, while an Added row stays Added.
    ''' </summary>
    Private Sub Set8PerShinkokuKaniDataFromShinkokuKani()

        ' Only index 0 of the source table is read. Any further rows are ignored, and an empty
        ' table throws here before anything is written.
        Dim shinkokuKani As ShzShinkokushoKaniData.T_ShzShinkokushoKaniRow = _
            dataResultDs.ShzShinkokushoKani.T_ShzShinkokushoKani(0)

        ' The target is also fixed at index 0, so an empty target table throws at this point and
        ' the copy never starts.
        Dim shinkokushoKani As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow = _
            dataResultDs.Shz8perShinkokushoKani.T_Shz8perShinkokushoKani(0)

        ' Identification, filing and header columns are copied one to one, and each value is
        ' paired with its own Kbn flag where the target has one.
        shinkokushoKani.NJimushoID = shinkokuKani.NJimushoID
        shinkokushoKani.NNaibuID = shinkokuKani.NNaibuID
        shinkokushoKani.NShinkokushoSofuKbn = shinkokuKani.NShinkokushoSofuKbn
        shinkokushoKani.NShokan = shinkokuKani.NShokan
        shinkokushoKani.NYohi = shinkokuKani.NYohi
        shinkokushoKani.NZeimuShochoName = shinkokuKani.NZeimuShochoName
        shinkokushoKani.NZeimuShochoNameKbn = shinkokuKani.NZeimuShochoNameKbn
        shinkokushoKani.NNozeichiAddressInyoMotoKbn = shinkokuKani.NNozeichiAddressInyoMotoKbn
        shinkokushoKani.NNozeichiAddress1 = shinkokuKani.NNozeichiAddress1
        shinkokushoKani.NNozeichiAddress2 = shinkokuKani.NNozeichiAddress2
        shinkokushoKani.NNozeichiAddressKbn = shinkokuKani.NNozeichiAddressKbn
        shinkokushoKani.NNozeichiTel = shinkokuKani.NNozeichiTel
        shinkokushoKani.NNozeichiTelKbn = shinkokuKani.NNozeichiTelKbn
        shinkokushoKani.NYagoFurigana = shinkokuKani.NYagoFurigana
        shinkokushoKani.NYagoFuriganaKbn = shinkokuKani.NYagoFuriganaKbn
        shinkokushoKani.NYago = shinkokuKani.NYago
        shinkokushoKani.NYagoKbn = shinkokuKani.NYagoKbn
        shinkokushoKani.NDaihyoshaFurigana = shinkokuKani.NDaihyoshaFurigana
        shinkokushoKani.NDaihyoshaFuriganaKbn = shinkokuKani.NDaihyoshaFuriganaKbn
        shinkokushoKani.NDaihyoshaName = shinkokuKani.NDaihyoshaName
        shinkokushoKani.NDaihyoshaNameKbn = shinkokuKani.NDaihyoshaNameKbn
        shinkokushoKani.NKeiriTantoshaName = shinkokuKani.NKeiriTantoshaName
        shinkokushoKani.NKeiriTantoshaNameKbn = shinkokuKani.NKeiriTantoshaNameKbn
        shinkokushoKani.NFromKazeiKikan = shinkokuKani.NFromKazeiKikan
        shinkokushoKani.NToKazeiKikan = shinkokuKani.NToKazeiKikan
        shinkokushoKani.NShinkokushoKbn = shinkokuKani.NShinkokushoKbn
        shinkokushoKani.NFromChukanShinkokuKikan = shinkokuKani.NFromChukanShinkokuKikan
        shinkokushoKani.NToChukanShinkokuKikan = shinkokuKani.NToChukanShinkokuKikan

        ' Amounts 1 to 5 and 15 carry their Kbn flag over from the source. Amounts 7 to 14, 16 and
        ' 19 to 26 copy only the value, so the target's existing flags for those, if any, are left
        ' unchanged.
        shinkokushoKani.NKaniKingaku1 = shinkokuKani.NKaniKingaku1
        shinkokushoKani.NKaniKingaku1Kbn = shinkokuKani.NKaniKingaku1Kbn
        shinkokushoKani.NKaniKingaku2 = shinkokuKani.NKaniKingaku2
        shinkokushoKani.NKaniKingaku2Kbn = shinkokuKani.NKaniKingaku2Kbn
        shinkokushoKani.NKaniKingaku3 = shinkokuKani.NKaniKingaku3
        shinkokushoKani.NKaniKingaku3Kbn = shinkokuKani.NKaniKingaku3Kbn
        shinkokushoKani.NKaniKingaku4 = shinkokuKani.NKaniKingaku4
        shinkokushoKani.NKaniKingaku4Kbn = shinkokuKani.NKaniKingaku4Kbn
        shinkokushoKani.NKaniKingaku5 = shinkokuKani.NKaniKingaku5
        shinkokushoKani.NKaniKingaku5Kbn = shinkokuKani.NKaniKingaku5Kbn
        shinkokushoKani.NKaniKingaku6 = shinkokuKani.NKaniKingaku6
        ' Unlike the neighbouring lines, this flag is not read from the source. It is always reset
        ' to False, whatever the source row held, and the same applies to the flags for amounts 17
        ' and 18 below.
        shinkokushoKani.KaniKingaku6Kbn = False
        shinkokushoKani.NKaniKingaku7 = shinkokuKani.NKaniKingaku7
        shinkokushoKani.NKaniKingaku8 = shinkokuKani.NKaniKingaku8
        shinkokushoKani.NKaniKingaku9 = shinkokuKani.NKaniKingaku9
        shinkokushoKani.NKaniKingaku10 = shinkokuKani.NKaniKingaku10
        shinkokushoKani.NKaniKingaku11 = shinkokuKani.NKaniKingaku11
        shinkokushoKani.NKaniKingaku12 = shinkokuKani.NKaniKingaku12
        shinkokushoKani.NKaniKingaku13 = shinkokuKani.NKaniKingaku13
        shinkokushoKani.NKaniKingaku14 = shinkokuKani.NKaniKingaku14
        shinkokushoKani.NKaniKingaku15 = shinkokuKani.NKaniKingaku15
        shinkokushoKani.NKaniKingaku15Kbn = shinkokuKani.NKaniKingaku15Kbn
        shinkokushoKani.NKaniKingaku16 = shinkokuKani.NKaniKingaku16
        shinkokushoKani.NKaniKingaku17 = shinkokuKani.NKaniKingaku17
        shinkokushoKani.KaniKingaku17Kbn = False
        shinkokushoKani.NKaniKingaku18 = shinkokuKani.NKaniKingaku18
        shinkokushoKani.KaniKingaku18Kbn = False
        shinkokushoKani.NKaniKingaku19 = shinkokuKani.NKaniKingaku19
        shinkokushoKani.NKaniKingaku20 = shinkokuKani.NKaniKingaku20
        shinkokushoKani.NKaniKingaku21 = shinkokuKani.NKaniKingaku21
        shinkokushoKani.NKaniKingaku22 = shinkokuKani.NKaniKingaku22
        shinkokushoKani.NKaniKingaku23 = shinkokuKani.NKaniKingaku23
        shinkokushoKani.NKaniKingaku24 = shinkokuKani.NKaniKingaku24
        shinkokushoKani.NKaniKingaku25 = shinkokuKani.NKaniKingaku25
        shinkokushoKani.NKaniKingaku26 = shinkokuKani.NKaniKingaku26
        ' Each Yuko/Muko pair is copied as-is, so whichever of the two the source has set is
        ' reproduced in the target without any check that only one is set.
        shinkokushoKani.NKappuKijunYuko = shinkokuKani.NKappuKijunYuko
        shinkokushoKani.NKappuKijunMuko = shinkokuKani.NKappuKijunMuko
        shinkokushoKani.NNobebaraiKijunYuko = shinkokuKani.NNobebaraiKijunYuko
        shinkokushoKani.NNobebaraiKijunMuko = shinkokuKani.NNobebaraiKijunMuko
        shinkokushoKani.NKojiShinkoKijunYuko = shinkokuKani.NKojiShinkoKijunYuko
        shinkokushoKani.NKojiShinkoKijunMuko = shinkokuKani.NKojiShinkoKijunMuko
        shinkokushoKani.NGenkinShugiYuko = shinkokuKani.NGenkinShugiYuko
        shinkokushoKani.NGenkinShugiMuko = shinkokuKani.NGenkinShugiMuko
        shinkokushoKani.NTokureiYuko = shinkokuKani.NTokureiYuko
        shinkokushoKani.NTokureiMuko = shinkokuKani.NTokureiMuko
        shinkokushoKani.NKazeiUriage1Kingaku = shinkokuKani.NKazeiUriage1Kingaku
        ' Each of the five KazeiUriage amount flags is set to False, while the matching Rate flag
        ' is copied from the source. For example, a source row with KazeiUriage1 flagged still
        ' yields a target whose amount flag is False but whose rate flag keeps the source value.
        shinkokushoKani.KazeiUriage1KingakuKbn = False
        shinkokushoKani.NKazeiUriage1Rate = shinkokuKani.NKazeiUriage1Rate
        shinkokushoKani.NKazeiUriage1RateKbn = shinkokuKani.NKazeiUriage1RateKbn
        shinkokushoKani.NKazeiUriage2Kingaku = shinkokuKani.NKazeiUriage2Kingaku
        shinkokushoKani.KazeiUriage2KingakuKbn = False
        shinkokushoKani.NKazeiUriage2Rate = shinkokuKani.NKazeiUriage2Rate
        shinkokushoKani.NKazeiUriage2RateKbn = shinkokuKani.NKazeiUriage2RateKbn
        shinkokushoKani.NKazeiUriage3Kingaku = shinkokuKani.NKazeiUriage3Kingaku
        shinkokushoKani.KazeiUriage3KingakuKbn = False
        shinkokushoKani.NKazeiUriage3Rate = shinkokuKani.NKazeiUriage3Rate
        shinkokushoKani.NKazeiUriage3RateKbn = shinkokuKani.NKazeiUriage3RateKbn
        shinkokushoKani.NKazeiUriage4Kingaku = shinkokuKani.NKazeiUriage4Kingaku
        shinkokushoKani.KazeiUriage4KingakuKbn = False
        shinkokushoKani.NKazeiUriage4Rate = shinkokuKani.NKazeiUriage4Rate
        shinkokushoKani.NKazeiUriage4RateKbn = shinkokuKani.NKazeiUriage4RateKbn
        shinkokushoKani.NKazeiUriage5Kingaku = shinkokuKani.NKazeiUriage5Kingaku
        shinkokushoKani.KazeiUriage5KingakuKbn = False
        shinkokushoKani.NKazeiUriage5Rate = shinkokuKani.NKazeiUriage5Rate
        shinkokushoKani.NKazeiUriage5RateKbn = shinkokuKani.NKazeiUriage5RateKbn
        ' The total and its flag are copied directly rather than recomputed from the five amounts
        ' above. If any of those amounts were edited separately, the total could disagree with
        ' their sum.
        shinkokushoKani.NKazeiUriagekei = shinkokuKani.NKazeiUriagekei
        shinkokushoKani.NKazeiUriagekeiKbn = shinkokuKani.NKazeiUriagekeiKbn
        shinkokushoKani.NTokureitekiyoYuko = shinkokuKani.NTokureitekiyoYuko
        shinkokushoKani.NTokureitekiyoMuko = shinkokuKani.NTokureitekiyoMuko
        ' The 3P and 4P base amounts map to identically named target columns, and their flags are
        ' cleared to False.
        shinkokushoKani.NKazeiHyojun3PKingaku = shinkokuKani.NKazeiHyojun3PKingaku
        shinkokushoKani.KazeiHyojun3PKingakuKbn = False
        shinkokushoKani.NKazeiHyojun4PKingaku = shinkokuKani.NKazeiHyojun4PKingaku
        shinkokushoKani.KazeiHyojun4PKingakuKbn = False
        ' The target's 6_3P column has no same-named source column and is filled from the source's
        ' Blank amount instead. A change to the source Blank value therefore surfaces in the
        ' target as 6_3P.
        shinkokushoKani.NKazeiHyojun6_3PKingaku = shinkokuKani.NKazeiHyojunBlankKingaku
        shinkokushoKani.KazeiHyojun6_3PKingakuKbn = False
        shinkokushoKani.NShohizei3PKingaku = shinkokuKani.NShohizei3PKingaku
        shinkokushoKani.Shohizei3PKingakuKbn = False
        shinkokushoKani.NShohizei4PKingaku = shinkokuKani.NShohizei4PKingaku
        shinkokushoKani.Shohizei4PKingakuKbn = False
        ' The consumption-tax amounts follow the same pattern: 3P and 4P map by name, 6_3P takes
        ' the source's Blank amount, and every flag is cleared to False.
        shinkokushoKani.NShohizei6_3PKingaku = shinkokuKani.NShohizeiBlankKingaku
        shinkokushoKani.Shohizei6_3PKingakuKbn = False
        ' No source column is read for either ChihoShohizei amount. Both are set to DBNull and
        ' their flags to False, so any earlier values in the target row are discarded.
        shinkokushoKani.SetChihoShohizei4PKingakuNull()
        shinkokushoKani.ChihoShohizei4PKingakuKbn = False
        shinkokushoKani.SetChihoShohizei6_3PKingakuNull()
        shinkokushoKani.ChihoShohizei6_3PKingakuKbn = False
        ' The bank and account columns are copied with their Kbn flags where the target has them.
        shinkokushoKani.NBankName = shinkokuKani.NBankName
        shinkokushoKani.NBankKbn = shinkokuKani.NBankKbn
        shinkokushoKani.NShitenName = shinkokuKani.NShitenName
        shinkokushoKani.NShitenNameKbn = shinkokuKani.NShitenNameKbn
        shinkokushoKani.NShitenKbn = shinkokuKani.NShitenKbn
        shinkokushoKani.NYokinName = shinkokuKani.NYokinName
        shinkokushoKani.NKozaBango = shinkokuKani.NKozaBango
        shinkokushoKani.NKozaBangoKbn = shinkokuKani.NKozaBangoKbn
        shinkokushoKani.NYubinkyokuName = shinkokuKani.NYubinkyokuName
        shinkokushoKani.NYokinNo1 = shinkokuKani.NYokinNo1
        shinkokushoKani.NYokinNo2 = shinkokuKani.NYokinNo2
        ' The upper and lower margin fields come across unchanged and are the last values written.
        ' No totals are recalculated and the row is not committed here.
        shinkokushoKani.NRangaiUpper1 = shinkokuKani.NRangaiUpper1
        shinkokushoKani.NRangaiUpper2 = shinkokuKani.NRangaiUpper2
        shinkokushoKani.NRangaiLower1 = shinkokuKani.NRangaiLower1
        shinkokushoKani.NRangaiLower2 = shinkokuKani.NRangaiLower2

    End Sub

#End Region

#End Region

End Class
