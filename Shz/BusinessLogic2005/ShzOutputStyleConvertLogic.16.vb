' Copies one form record into another inside the shared result dataset Me.dataResultDs, field by
' field, with no calculation. Set6ShuShinkokuKaniDataFrom8PerShinkokuKani reads the first row of
' T_Shz8perShinkokushoKani and writes into the first row of T_Shz6ShuShinkokushoKani. Both rows
' must already exist before it is called, since it neither creates nor adds rows. The only values
' not taken from the source are the sixth KazeiUriage slot, which is always cleared.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Data
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzVR051YoshikiSelectFileRecordData
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzVR051YoshikiColumnData
Imports Jalnorex.Ixvorio.Shz.Data2005.TemplateLayoutConfig
Imports Jalnorex.Ixvorio.Common.Data

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase


    ''' <summary>
    ''' Overwrites the target row's listed columns with the source row's values, so a second call
    ''' with the same source gives the same result. Target columns not named here keep whatever they
    ''' held before. Values pass through unchanged: a source NKaniKingaku7 of 1000 arrives as 1000,
    ''' and a rate stays as stored, with no rounding, scaling or recalculation.
    ''' </summary>
    Private Sub Set6ShuShinkokuKaniDataFrom8PerShinkokuKani()
        ' Typed row handles for the source record (read only) and the target record (written),
        ' both held by Me.dataResultDs.
        Dim shz8perShinkokushoKaniData As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow
        Dim shz6ShuShinkokushoKaniData As Shz6ShuShinkokushoKaniData.T_Shz6ShuShinkokushoKaniRow
        ' Only index 0 is used, so any further rows in the source table are ignored. If the table
        ' has no rows, indexing raises an exception before anything is written.
        shz8perShinkokushoKaniData = Me.dataResultDs.Shz8perShinkokushoKani.T_Shz8perShinkokushoKani(0)
        ' The target row is fetched the same way and must already be present. Because this runs
        ' after the source fetch, an empty target table also fails before any assignment, leaving
        ' both rows untouched.
        shz6ShuShinkokushoKaniData = Me.dataResultDs.Shz6ShuShinkokushoKani.T_Shz6ShuShinkokushoKani(0)

        ' The two ID columns are copied first so the target row carries the same keys as the
        ' source it was filled from.
        shz6ShuShinkokushoKaniData.NJimushoID = shz8perShinkokushoKaniData.NJimushoID
        shz6ShuShinkokushoKaniData.NNaibuID = shz8perShinkokushoKaniData.NNaibuID
        ' From here on most values travel as pairs: a data column and its matching Kbn column.
        ' Each pair is copied together so the value and its Kbn setting in the target stay
        ' consistent with each other.
        shz6ShuShinkokushoKaniData.NShinkokushoSofuKbn = shz8perShinkokushoKaniData.NShinkokushoSofuKbn
        shz6ShuShinkokushoKaniData.NShokan = shz8perShinkokushoKaniData.NShokan
        shz6ShuShinkokushoKaniData.NYohi = shz8perShinkokushoKaniData.NYohi
        ' The NZeimuShochoName and NNozeichiAddress groups copy name, address and telephone fields
        ' along with their Kbn columns. NNozeichiAddressInyoMotoKbn has no value partner and is
        ' copied on its own.
        shz6ShuShinkokushoKaniData.NZeimuShochoName = shz8perShinkokushoKaniData.NZeimuShochoName
        shz6ShuShinkokushoKaniData.NZeimuShochoNameKbn = shz8perShinkokushoKaniData.NZeimuShochoNameKbn
        shz6ShuShinkokushoKaniData.NNozeichiAddressInyoMotoKbn = shz8perShinkokushoKaniData.NNozeichiAddressInyoMotoKbn
        shz6ShuShinkokushoKaniData.NNozeichiAddress1 = shz8perShinkokushoKaniData.NNozeichiAddress1
        shz6ShuShinkokushoKaniData.NNozeichiAddress2 = shz8perShinkokushoKaniData.NNozeichiAddress2
        shz6ShuShinkokushoKaniData.NNozeichiAddressKbn = shz8perShinkokushoKaniData.NNozeichiAddressKbn
        shz6ShuShinkokushoKaniData.NNozeichiTel = shz8perShinkokushoKaniData.NNozeichiTel
        shz6ShuShinkokushoKaniData.NNozeichiTelKbn = shz8perShinkokushoKaniData.NNozeichiTelKbn
        ' NYago and NDaihyosha are copied in furigana, name and Kbn order, mirroring the source
        ' layout; the order of the assignments has no effect on the result.
        shz6ShuShinkokushoKaniData.NYagoFurigana = shz8perShinkokushoKaniData.NYagoFurigana
        shz6ShuShinkokushoKaniData.NYagoFuriganaKbn = shz8perShinkokushoKaniData.NYagoFuriganaKbn
        shz6ShuShinkokushoKaniData.NYago = shz8perShinkokushoKaniData.NYago
        shz6ShuShinkokushoKaniData.NYagoKbn = shz8perShinkokushoKaniData.NYagoKbn
        shz6ShuShinkokushoKaniData.NDaihyoshaFurigana = shz8perShinkokushoKaniData.NDaihyoshaFurigana
        shz6ShuShinkokushoKaniData.NDaihyoshaFuriganaKbn = shz8perShinkokushoKaniData.NDaihyoshaFuriganaKbn
        shz6ShuShinkokushoKaniData.NDaihyoshaName = shz8perShinkokushoKaniData.NDaihyoshaName
        shz6ShuShinkokushoKaniData.NDaihyoshaNameKbn = shz8perShinkokushoKaniData.NDaihyoshaNameKbn
        shz6ShuShinkokushoKaniData.NKeiriTantoshaName = shz8perShinkokushoKaniData.NKeiriTantoshaName
        shz6ShuShinkokushoKaniData.NKeiriTantoshaNameKbn = shz8perShinkokushoKaniData.NKeiriTantoshaNameKbn
        ' The NFromKazeiKikan/NToKazeiKikan and NFromChukanShinkokuKikan/NToChukanShinkokuKikan
        ' period bounds are copied as they stand. No check is made that From precedes To, so
        ' whatever ordering the source holds carries over.
        shz6ShuShinkokushoKaniData.NFromKazeiKikan = shz8perShinkokushoKaniData.NFromKazeiKikan
        shz6ShuShinkokushoKaniData.NToKazeiKikan = shz8perShinkokushoKaniData.NToKazeiKikan
        shz6ShuShinkokushoKaniData.NShinkokushoKbn = shz8perShinkokushoKaniData.NShinkokushoKbn
        shz6ShuShinkokushoKaniData.NFromChukanShinkokuKikan = shz8perShinkokushoKaniData.NFromChukanShinkokuKikan
        shz6ShuShinkokushoKaniData.NToChukanShinkokuKikan = shz8perShinkokushoKaniData.NToChukanShinkokuKikan
        ' NKaniKingaku1 through NKaniKingaku6 are copied with their Kbn columns.
        shz6ShuShinkokushoKaniData.NKaniKingaku1 = shz8perShinkokushoKaniData.NKaniKingaku1
        shz6ShuShinkokushoKaniData.NKaniKingaku1Kbn = shz8perShinkokushoKaniData.NKaniKingaku1Kbn
        shz6ShuShinkokushoKaniData.NKaniKingaku2 = shz8perShinkokushoKaniData.NKaniKingaku2
        shz6ShuShinkokushoKaniData.NKaniKingaku2Kbn = shz8perShinkokushoKaniData.NKaniKingaku2Kbn
        shz6ShuShinkokushoKaniData.NKaniKingaku3 = shz8perShinkokushoKaniData.NKaniKingaku3
        shz6ShuShinkokushoKaniData.NKaniKingaku3Kbn = shz8perShinkokushoKaniData.NKaniKingaku3Kbn
        shz6ShuShinkokushoKaniData.NKaniKingaku4 = shz8perShinkokushoKaniData.NKaniKingaku4
        shz6ShuShinkokushoKaniData.NKaniKingaku4Kbn = shz8perShinkokushoKaniData.NKaniKingaku4Kbn
        shz6ShuShinkokushoKaniData.NKaniKingaku5 = shz8perShinkokushoKaniData.NKaniKingaku5
        shz6ShuShinkokushoKaniData.NKaniKingaku5Kbn = shz8perShinkokushoKaniData.NKaniKingaku5Kbn
        shz6ShuShinkokushoKaniData.NKaniKingaku6 = shz8perShinkokushoKaniData.NKaniKingaku6
        shz6ShuShinkokushoKaniData.NKaniKingaku6Kbn = shz8perShinkokushoKaniData.NKaniKingaku6Kbn
        ' NKaniKingaku7 through NKaniKingaku14 are copied without any Kbn column, so the target's
        ' Kbn columns for these numbers, if it has any, are not touched by this method.
        shz6ShuShinkokushoKaniData.NKaniKingaku7 = shz8perShinkokushoKaniData.NKaniKingaku7
        shz6ShuShinkokushoKaniData.NKaniKingaku8 = shz8perShinkokushoKaniData.NKaniKingaku8
        shz6ShuShinkokushoKaniData.NKaniKingaku9 = shz8perShinkokushoKaniData.NKaniKingaku9
        shz6ShuShinkokushoKaniData.NKaniKingaku10 = shz8perShinkokushoKaniData.NKaniKingaku10
        shz6ShuShinkokushoKaniData.NKaniKingaku11 = shz8perShinkokushoKaniData.NKaniKingaku11
        shz6ShuShinkokushoKaniData.NKaniKingaku12 = shz8perShinkokushoKaniData.NKaniKingaku12
        shz6ShuShinkokushoKaniData.NKaniKingaku13 = shz8perShinkokushoKaniData.NKaniKingaku13
        shz6ShuShinkokushoKaniData.NKaniKingaku14 = shz8perShinkokushoKaniData.NKaniKingaku14
        shz6ShuShinkokushoKaniData.NKaniKingaku15 = shz8perShinkokushoKaniData.NKaniKingaku15
        ' From 15 to 26 only numbers 15, 17 and 18 carry a Kbn copy. When adding a column, check
        ' this list against the target's Kbn columns rather than assuming the pattern from 1 to 6.
        shz6ShuShinkokushoKaniData.NKaniKingaku15Kbn = shz8perShinkokushoKaniData.NKaniKingaku15Kbn
        shz6ShuShinkokushoKaniData.NKaniKingaku16 = shz8perShinkokushoKaniData.NKaniKingaku16
        shz6ShuShinkokushoKaniData.NKaniKingaku17 = shz8perShinkokushoKaniData.NKaniKingaku17
        shz6ShuShinkokushoKaniData.NKaniKingaku17Kbn = shz8perShinkokushoKaniData.NKaniKingaku17Kbn
        shz6ShuShinkokushoKaniData.NKaniKingaku18 = shz8perShinkokushoKaniData.NKaniKingaku18
        shz6ShuShinkokushoKaniData.NKaniKingaku18Kbn = shz8perShinkokushoKaniData.NKaniKingaku18Kbn
        shz6ShuShinkokushoKaniData.NKaniKingaku19 = shz8perShinkokushoKaniData.NKaniKingaku19
        shz6ShuShinkokushoKaniData.NKaniKingaku20 = shz8perShinkokushoKaniData.NKaniKingaku20
        shz6ShuShinkokushoKaniData.NKaniKingaku21 = shz8perShinkokushoKaniData.NKaniKingaku21
        shz6ShuShinkokushoKaniData.NKaniKingaku22 = shz8perShinkokushoKaniData.NKaniKingaku22
        shz6ShuShinkokushoKaniData.NKaniKingaku23 = shz8perShinkokushoKaniData.NKaniKingaku23
        shz6ShuShinkokushoKaniData.NKaniKingaku24 = shz8perShinkokushoKaniData.NKaniKingaku24
        shz6ShuShinkokushoKaniData.NKaniKingaku25 = shz8perShinkokushoKaniData.NKaniKingaku25
        shz6ShuShinkokushoKaniData.NKaniKingaku26 = shz8perShinkokushoKaniData.NKaniKingaku26
        ' Each Yuko/Muko pair is copied as two independent columns. Nothing here forces exactly
        ' one of a pair to be set, so a source with both or neither set passes that state straight
        ' to the target.
        shz6ShuShinkokushoKaniData.NKappuKijunYuko = shz8perShinkokushoKaniData.NKappuKijunYuko
        shz6ShuShinkokushoKaniData.NKappuKijunMuko = shz8perShinkokushoKaniData.NKappuKijunMuko
        shz6ShuShinkokushoKaniData.NNobebaraiKijunYuko = shz8perShinkokushoKaniData.NNobebaraiKijunYuko
        shz6ShuShinkokushoKaniData.NNobebaraiKijunMuko = shz8perShinkokushoKaniData.NNobebaraiKijunMuko
        shz6ShuShinkokushoKaniData.NKojiShinkoKijunYuko = shz8perShinkokushoKaniData.NKojiShinkoKijunYuko
        shz6ShuShinkokushoKaniData.NKojiShinkoKijunMuko = shz8perShinkokushoKaniData.NKojiShinkoKijunMuko
        shz6ShuShinkokushoKaniData.NGenkinShugiYuko = shz8perShinkokushoKaniData.NGenkinShugiYuko
        shz6ShuShinkokushoKaniData.NGenkinShugiMuko = shz8perShinkokushoKaniData.NGenkinShugiMuko
        shz6ShuShinkokushoKaniData.NTokureiYuko = shz8perShinkokushoKaniData.NTokureiYuko
        shz6ShuShinkokushoKaniData.NTokureiMuko = shz8perShinkokushoKaniData.NTokureiMuko
        ' KazeiUriage slots 1 to 5 each copy four columns: Kingaku, KingakuKbn, Rate and RateKbn.
        ' This matches the source, which supplies five slots.
        shz6ShuShinkokushoKaniData.NKazeiUriage1Kingaku = shz8perShinkokushoKaniData.NKazeiUriage1Kingaku
        shz6ShuShinkokushoKaniData.NKazeiUriage1KingakuKbn = shz8perShinkokushoKaniData.NKazeiUriage1KingakuKbn
        shz6ShuShinkokushoKaniData.NKazeiUriage1Rate = shz8perShinkokushoKaniData.NKazeiUriage1Rate
        shz6ShuShinkokushoKaniData.NKazeiUriage1RateKbn = shz8perShinkokushoKaniData.NKazeiUriage1RateKbn
        shz6ShuShinkokushoKaniData.NKazeiUriage2Kingaku = shz8perShinkokushoKaniData.NKazeiUriage2Kingaku
        shz6ShuShinkokushoKaniData.NKazeiUriage2KingakuKbn = shz8perShinkokushoKaniData.NKazeiUriage2KingakuKbn
        shz6ShuShinkokushoKaniData.NKazeiUriage2Rate = shz8perShinkokushoKaniData.NKazeiUriage2Rate
        shz6ShuShinkokushoKaniData.NKazeiUriage2RateKbn = shz8perShinkokushoKaniData.NKazeiUriage2RateKbn
        shz6ShuShinkokushoKaniData.NKazeiUriage3Kingaku = shz8perShinkokushoKaniData.NKazeiUriage3Kingaku
        shz6ShuShinkokushoKaniData.NKazeiUriage3KingakuKbn = shz8perShinkokushoKaniData.NKazeiUriage3KingakuKbn
        shz6ShuShinkokushoKaniData.NKazeiUriage3Rate = shz8perShinkokushoKaniData.NKazeiUriage3Rate
        shz6ShuShinkokushoKaniData.NKazeiUriage3RateKbn = shz8perShinkokushoKaniData.NKazeiUriage3RateKbn
        shz6ShuShinkokushoKaniData.NKazeiUriage4Kingaku = shz8perShinkokushoKaniData.NKazeiUriage4Kingaku
        shz6ShuShinkokushoKaniData.NKazeiUriage4KingakuKbn = shz8perShinkokushoKaniData.NKazeiUriage4KingakuKbn
        shz6ShuShinkokushoKaniData.NKazeiUriage4Rate = shz8perShinkokushoKaniData.NKazeiUriage4Rate
        shz6ShuShinkokushoKaniData.NKazeiUriage4RateKbn = shz8perShinkokushoKaniData.NKazeiUriage4RateKbn
        shz6ShuShinkokushoKaniData.NKazeiUriage5Kingaku = shz8perShinkokushoKaniData.NKazeiUriage5Kingaku
        shz6ShuShinkokushoKaniData.NKazeiUriage5KingakuKbn = shz8perShinkokushoKaniData.NKazeiUriage5KingakuKbn
        shz6ShuShinkokushoKaniData.NKazeiUriage5Rate = shz8perShinkokushoKaniData.NKazeiUriage5Rate
        shz6ShuShinkokushoKaniData.NKazeiUriage5RateKbn = shz8perShinkokushoKaniData.NKazeiUriage5RateKbn
        ' The target has a sixth KazeiUriage slot but the source supplies none. The slot is
        ' therefore cleared through the typed-row Set...Null methods, which store DBNull in the
        ' column, rather than copied.
        shz6ShuShinkokushoKaniData.SetKazeiUriage6KingakuNull()
        ' The Kbn flags are written through the plain properties as False, so after every call the
        ' sixth slot reads as empty with both flags off, whatever it held before.
        shz6ShuShinkokushoKaniData.KazeiUriage6KingakuKbn = False
        shz6ShuShinkokushoKaniData.SetKazeiUriage6RateNull()
        shz6ShuShinkokushoKaniData.KazeiUriage6RateKbn = False
        ' NTokureitekiyoYuko and NTokureitekiyoMuko follow the same unchecked pair rule as the
        ' Yuko/Muko columns above.
        shz6ShuShinkokushoKaniData.NTokureitekiyoYuko = shz8perShinkokushoKaniData.NTokureitekiyoYuko
        shz6ShuShinkokushoKaniData.NTokureitekiyoMuko = shz8perShinkokushoKaniData.NTokureitekiyoMuko
        ' NKazeiHyojun and NShohizei are copied for the 3P, 4P and 6_3P columns with their Kbn
        ' flags. Amounts are not recomputed from one another, so any disagreement between a base
        ' and its tax in the source carries over unchanged.
        shz6ShuShinkokushoKaniData.NKazeiHyojun3PKingaku = shz8perShinkokushoKaniData.NKazeiHyojun3PKingaku
        shz6ShuShinkokushoKaniData.NKazeiHyojun3PKingakuKbn = shz8perShinkokushoKaniData.NKazeiHyojun3PKingakuKbn
        shz6ShuShinkokushoKaniData.NKazeiHyojun4PKingaku = shz8perShinkokushoKaniData.NKazeiHyojun4PKingaku
        shz6ShuShinkokushoKaniData.NKazeiHyojun4PKingakuKbn = shz8perShinkokushoKaniData.NKazeiHyojun4PKingakuKbn
        shz6ShuShinkokushoKaniData.NKazeiHyojun6_3PKingaku = shz8perShinkokushoKaniData.NKazeiHyojun6_3PKingaku
        shz6ShuShinkokushoKaniData.NKazeiHyojun6_3PKingakuKbn = shz8perShinkokushoKaniData.NKazeiHyojun6_3PKingakuKbn
        shz6ShuShinkokushoKaniData.NShohizei3PKingaku = shz8perShinkokushoKaniData.NShohizei3PKingaku
        shz6ShuShinkokushoKaniData.NShohizei3PKingakuKbn = shz8perShinkokushoKaniData.NShohizei3PKingakuKbn
        shz6ShuShinkokushoKaniData.NShohizei4PKingaku = shz8perShinkokushoKaniData.NShohizei4PKingaku
        shz6ShuShinkokushoKaniData.NShohizei4PKingakuKbn = shz8perShinkokushoKaniData.NShohizei4PKingakuKbn
        shz6ShuShinkokushoKaniData.NShohizei6_3PKingaku = shz8perShinkokushoKaniData.NShohizei6_3PKingaku
        shz6ShuShinkokushoKaniData.NShohizei6_3PKingakuKbn = shz8perShinkokushoKaniData.NShohizei6_3PKingakuKbn
        ' NChihoShohizei is copied only for 4P and 6_3P, since the shown source offers no 3P
        ' column for it.
        shz6ShuShinkokushoKaniData.NChihoShohizei4PKingaku = shz8perShinkokushoKaniData.NChihoShohizei4PKingaku
        shz6ShuShinkokushoKaniData.NChihoShohizei4PKingakuKbn = shz8perShinkokushoKaniData.NChihoShohizei4PKingakuKbn
        shz6ShuShinkokushoKaniData.NChihoShohizei6_3PKingaku = shz8perShinkokushoKaniData.NChihoShohizei6_3PKingaku
        shz6ShuShinkokushoKaniData.NChihoShohizei6_3PKingakuKbn = shz8perShinkokushoKaniData.NChihoShohizei6_3PKingakuKbn
        ' NBankName through NKozaBangoKbn are copied as they stand. NShitenName has its own
        ' NShitenNameKbn in addition to NShitenKbn, and both are copied, so neither can be dropped
        ' without the target losing that setting.
        shz6ShuShinkokushoKaniData.NBankName = shz8perShinkokushoKaniData.NBankName
        shz6ShuShinkokushoKaniData.NBankKbn = shz8perShinkokushoKaniData.NBankKbn
        shz6ShuShinkokushoKaniData.NShitenName = shz8perShinkokushoKaniData.NShitenName
        shz6ShuShinkokushoKaniData.NShitenNameKbn = shz8perShinkokushoKaniData.NShitenNameKbn
        shz6ShuShinkokushoKaniData.NShitenKbn = shz8perShinkokushoKaniData.NShitenKbn
        shz6ShuShinkokushoKaniData.NYokinName = shz8perShinkokushoKaniData.NYokinName
        shz6ShuShinkokushoKaniData.NKozaBango = shz8perShinkokushoKaniData.NKozaBango
        shz6ShuShinkokushoKaniData.NKozaBangoKbn = shz8perShinkokushoKaniData.NKozaBangoKbn
        shz6ShuShinkokushoKaniData.NYubinkyokuName = shz8perShinkokushoKaniData.NYubinkyokuName
        ' NYubinkyokuName, NYokinNo1 and NYokinNo2 are copied alongside the bank fields. They have
        ' no Kbn partners, so both sets of account fields reach the target as the source holds
        ' them.
        shz6ShuShinkokushoKaniData.NYokinNo1 = shz8perShinkokushoKaniData.NYokinNo1
        shz6ShuShinkokushoKaniData.NYokinNo2 = shz8perShinkokushoKaniData.NYokinNo2
        ' NRangai columns end the copy. They carry no Kbn partners and are taken verbatim,
        ' including empty values.
        shz6ShuShinkokushoKaniData.NRangaiUpper1 = shz8perShinkokushoKaniData.NRangaiUpper1
        shz6ShuShinkokushoKaniData.NRangaiUpper2 = shz8perShinkokushoKaniData.NRangaiUpper2
        shz6ShuShinkokushoKaniData.NRangaiLower1 = shz8perShinkokushoKaniData.NRangaiLower1
        shz6ShuShinkokushoKaniData.NRangaiLower2 = shz8perShinkokushoKaniData.NRangaiLower2
    End Sub

End Class
