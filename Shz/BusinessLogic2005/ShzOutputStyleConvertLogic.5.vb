Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Copies the 8% simplified-method return into the standard simplified-method return. It
    ''' reads only row 0 of each table, so both tables must already hold a row; an empty table
    ''' throws IndexOutOfRangeException. Columns not assigned here keep whatever the target row
    ''' already had.
    ''' </summary>
    Private Sub SetShinkokuKaniDataFrom8PerShinkokuKani()
        ' Holds the 8% source row so that each column can be read through one name. DataRow is a
        ' reference type, so this refers to the live row in the dataset.
        Dim kani8perRow As Shz8perShinkokushoKaniData.T_Shz8perShinkokushoKaniRow
        ' The With expression is evaluated once, so every assignment below writes to the same
        ' target row. Both the source and target tables are read from dataResultDs, so that
        ' dataset must already be filled before this method runs.
        With dataResultDs.ShzShinkokushoKani.T_ShzShinkokushoKani(0)
            ' A DBNull in a source column makes its typed getter throw StrongTypingException,
            ' unless that column's null-value setting says otherwise, and the copy stops
            ' partway.
            kani8perRow = dataResultDs.Shz8perShinkokushoKani.T_Shz8perShinkokushoKani(0)
            ' The ID columns are overwritten as well. Afterwards the target row carries the source
            ' row's IDs, not the IDs it had before.
            .NJimushoID = kani8perRow.NJimushoID
            .NNaibuID = kani8perRow.NNaibuID
            .NShinkokushoSofuKbn = kani8perRow.NShinkokushoSofuKbn
            .NShokan = kani8perRow.NShokan
            .NYohi = kani8perRow.NYohi
            ' Each value column is followed by its matching Kbn column, so a value and its flag
            ' always come from the same source row. Dropping one of a pair would leave a flag that
            ' no longer matches its value.
            .NZeimuShochoName = kani8perRow.NZeimuShochoName
            .NZeimuShochoNameKbn = kani8perRow.NZeimuShochoNameKbn
            .NNozeichiAddressInyoMotoKbn = kani8perRow.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = kani8perRow.NNozeichiAddress1
            .NNozeichiAddress2 = kani8perRow.NNozeichiAddress2
            .NNozeichiAddressKbn = kani8perRow.NNozeichiAddressKbn
            .NNozeichiTel = kani8perRow.NNozeichiTel
            .NNozeichiTelKbn = kani8perRow.NNozeichiTelKbn
            .NYagoFurigana = kani8perRow.NYagoFurigana
            .NYagoFuriganaKbn = kani8perRow.NYagoFuriganaKbn
            .NYago = kani8perRow.NYago
            .NYagoKbn = kani8perRow.NYagoKbn
            .NDaihyoshaFurigana = kani8perRow.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = kani8perRow.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = kani8perRow.NDaihyoshaName
            .NDaihyoshaNameKbn = kani8perRow.NDaihyoshaNameKbn
            .NKeiriTantoshaName = kani8perRow.NKeiriTantoshaName
            .NKeiriTantoshaNameKbn = kani8perRow.NKeiriTantoshaNameKbn
            ' The taxable period start and end are copied together, so the target's range is the
            ' source's range unchanged. For example, a source period of 1 April to 31 March
            ' arrives exactly as is.
            .NFromKazeiKikan = kani8perRow.NFromKazeiKikan
            .NToKazeiKikan = kani8perRow.NToKazeiKikan
            .NShinkokushoKbn = kani8perRow.NShinkokushoKbn
            ' The interim period is copied the same way, as a from/to pair.
            .NFromChukanShinkokuKikan = kani8perRow.NFromChukanShinkokuKikan
            .NToChukanShinkokuKikan = kani8perRow.NToChukanShinkokuKikan
            ' Amounts 1 to 5 each carry a Kbn column, copied right after the amount.
            .NKaniKingaku1 = kani8perRow.NKaniKingaku1
            .NKaniKingaku1Kbn = kani8perRow.NKaniKingaku1Kbn
            .NKaniKingaku2 = kani8perRow.NKaniKingaku2
            .NKaniKingaku2Kbn = kani8perRow.NKaniKingaku2Kbn
            .NKaniKingaku3 = kani8perRow.NKaniKingaku3
            .NKaniKingaku3Kbn = kani8perRow.NKaniKingaku3Kbn
            .NKaniKingaku4 = kani8perRow.NKaniKingaku4
            .NKaniKingaku4Kbn = kani8perRow.NKaniKingaku4Kbn
            .NKaniKingaku5 = kani8perRow.NKaniKingaku5
            .NKaniKingaku5Kbn = kani8perRow.NKaniKingaku5Kbn
            .NKaniKingaku6 = kani8perRow.NKaniKingaku6
            ' Amounts 6 to 14 and 16 to 26 are copied without any Kbn value, unlike amounts 1
            ' to 5 and 15.
            .NKaniKingaku7 = kani8perRow.NKaniKingaku7
            .NKaniKingaku8 = kani8perRow.NKaniKingaku8
            .NKaniKingaku9 = kani8perRow.NKaniKingaku9
            .NKaniKingaku10 = kani8perRow.NKaniKingaku10
            .NKaniKingaku11 = kani8perRow.NKaniKingaku11
            .NKaniKingaku12 = kani8perRow.NKaniKingaku12
            .NKaniKingaku13 = kani8perRow.NKaniKingaku13
            .NKaniKingaku14 = kani8perRow.NKaniKingaku14
            ' Amount 15 is the only amount after 5 that has a Kbn, and the two are kept together
            ' here.
            .NKaniKingaku15 = kani8perRow.NKaniKingaku15
            .NKaniKingaku15Kbn = kani8perRow.NKaniKingaku15Kbn

            ' Amounts 16 through 26 finish the numbered sequence. Amount 26 is the last numbered
            ' amount assigned.
            .NKaniKingaku16 = kani8perRow.NKaniKingaku16
            .NKaniKingaku17 = kani8perRow.NKaniKingaku17
            .NKaniKingaku18 = kani8perRow.NKaniKingaku18
            .NKaniKingaku19 = kani8perRow.NKaniKingaku19
            .NKaniKingaku20 = kani8perRow.NKaniKingaku20
            .NKaniKingaku21 = kani8perRow.NKaniKingaku21
            .NKaniKingaku22 = kani8perRow.NKaniKingaku22
            .NKaniKingaku23 = kani8perRow.NKaniKingaku23
            .NKaniKingaku24 = kani8perRow.NKaniKingaku24
            .NKaniKingaku25 = kani8perRow.NKaniKingaku25
            .NKaniKingaku26 = kani8perRow.NKaniKingaku26

            ' Each Yuko/Muko pair is copied as a pair, so the target keeps the same
            ' combination as the source.
            .NKappuKijunYuko = kani8perRow.NKappuKijunYuko
            .NKappuKijunMuko = kani8perRow.NKappuKijunMuko
            .NNobebaraiKijunYuko = kani8perRow.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = kani8perRow.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = kani8perRow.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = kani8perRow.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = kani8perRow.NGenkinShugiYuko
            .NGenkinShugiMuko = kani8perRow.NGenkinShugiMuko
            .NTokureiYuko = kani8perRow.NTokureiYuko
            .NTokureiMuko = kani8perRow.NTokureiMuko
            .NKazeiUriage1Kingaku = kani8perRow.NKazeiUriage1Kingaku
            .NKazeiUriage1Rate = kani8perRow.NKazeiUriage1Rate
            .NKazeiUriage1RateKbn = kani8perRow.NKazeiUriage1RateKbn
            .NKazeiUriage2Kingaku = kani8perRow.NKazeiUriage2Kingaku
            .NKazeiUriage2Rate = kani8perRow.NKazeiUriage2Rate
            .NKazeiUriage2RateKbn = kani8perRow.NKazeiUriage2RateKbn
            .NKazeiUriage3Kingaku = kani8perRow.NKazeiUriage3Kingaku
            .NKazeiUriage3Rate = kani8perRow.NKazeiUriage3Rate
            .NKazeiUriage3RateKbn = kani8perRow.NKazeiUriage3RateKbn
            .NKazeiUriage4Kingaku = kani8perRow.NKazeiUriage4Kingaku
            .NKazeiUriage4Rate = kani8perRow.NKazeiUriage4Rate
            .NKazeiUriage4RateKbn = kani8perRow.NKazeiUriage4RateKbn
            .NKazeiUriage5Kingaku = kani8perRow.NKazeiUriage5Kingaku
            .NKazeiUriage5Rate = kani8perRow.NKazeiUriage5Rate
            .NKazeiUriage5RateKbn = kani8perRow.NKazeiUriage5RateKbn
            .NKazeiUriagekei = kani8perRow.NKazeiUriagekei
            .NKazeiUriagekeiKbn = kani8perRow.NKazeiUriagekeiKbn
            .NTokureitekiyoYuko = kani8perRow.NTokureitekiyoYuko
            .NTokureitekiyoMuko = kani8perRow.NTokureitekiyoMuko
            ' Only the 3P and 4P tax-base amounts are assigned. Any other tax-base column keeps
            ' the target's earlier value.
            .NKazeiHyojun3PKingaku = kani8perRow.NKazeiHyojun3PKingaku
            .NKazeiHyojun4PKingaku = kani8perRow.NKazeiHyojun4PKingaku
            ' The blank-name column for the tax base is set to DBNull instead of being copied
            ' from the 8% row.
            .SetKazeiHyojunBlankNameNull()
            ' The consumption-tax amounts follow the same 3P/4P pattern as the tax base above.
            .NShohizei3PKingaku = kani8perRow.NShohizei3PKingaku
            .NShohizei4PKingaku = kani8perRow.NShohizei4PKingaku
            ' The consumption-tax blank name is likewise cleared rather than copied.
            .SetShohizeiBlankNameNull()

            ' Refund bank and post-office account details are copied field by field together
            ' with their Kbn flags.
            .NBankName = kani8perRow.NBankName
            ' NBankKbn is copied from the source; it is not derived from the bank name.
            .NBankKbn = kani8perRow.NBankKbn
            .NShitenName = kani8perRow.NShitenName
            .NShitenNameKbn = kani8perRow.NShitenNameKbn
            ' The branch has two flags, NShitenNameKbn and NShitenKbn, and both are copied.
            .NShitenKbn = kani8perRow.NShitenKbn
            ' The deposit name has no Kbn column in this copy.
            .NYokinName = kani8perRow.NYokinName
            .NKozaBango = kani8perRow.NKozaBango
            .NKozaBangoKbn = kani8perRow.NKozaBangoKbn
            ' The post-office name and both deposit numbers are copied without any flag columns.
            .NYubinkyokuName = kani8perRow.NYubinkyokuName
            .NYokinNo1 = kani8perRow.NYokinNo1
            .NYokinNo2 = kani8perRow.NYokinNo2

            ' The four Rangai columns are the last to be assigned. The method returns nothing, so
            ' its whole result is the changed target row in dataResultDs.
            .NRangaiUpper1 = kani8perRow.NRangaiUpper1
            .NRangaiUpper2 = kani8perRow.NRangaiUpper2
            .NRangaiLower1 = kani8perRow.NRangaiLower1
            .NRangaiLower2 = kani8perRow.NRangaiLower2

        End With
    End Sub


End Class
