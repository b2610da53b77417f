' Copies return data between the 8% layouts and the non-8% layouts held in the shared result
' dataset dataResultDs. Each method takes row index 0 of a source table and row index 0 of a
' target table and overwrites target columns in place by plain assignment. Nothing is returned, so
' the caller reads the converted data back from dataResultDs afterwards. Every table involved must
' already hold at least one row, because each method indexes row 0 directly and adds no rows.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Common.Data.BaseData
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.DataAccess2005.DaoSupport
Imports Jalnorex.Ixvorio.Framework.Library.Constant
Imports Jalnorex.Ixvorio.Common.Data

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Copies row 0 of T_Shz8perShinkokushoIppan onto row 0 of T_ShzShinkokushoIppan, column by
    ''' column. The target row is modified in place, not replaced. Any column of shinkokuOptionRow
    ''' that is not assigned below keeps whatever value it held before the call.
    ''' </summary>
    Private Sub SetShinkokuIppanDataFrom8PerShinkokuIppan()
        Dim shinkokuOptionRow As ShzShinkokushoIppanData.T_ShzShinkokushoIppanRow
        Dim shinkokuRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow
        ' Item(0) on a typed table indexes the row collection, so an empty table throws here
        ' before any column is written. Extra rows beyond index 0 in either table are ignored.
        shinkokuOptionRow = Me.dataResultDs.ShzShinkokushoIppan.T_ShzShinkokushoIppan.Item(0)
        shinkokuRow = Me.dataResultDs.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan.Item(0)

        ' The two ID columns are copied first so the target row carries the same keys as its
        ' source; the order of the assignments below has no other effect, since each one is
        ' independent.
        shinkokuOptionRow.NJimushoID = shinkokuRow.NJimushoID
        shinkokuOptionRow.NNaibuID = shinkokuRow.NNaibuID
        shinkokuOptionRow.NShinkokushoSofuKbn = shinkokuRow.NShinkokushoSofuKbn
        shinkokuOptionRow.NShokan = shinkokuRow.NShokan
        shinkokuOptionRow.NYohi = shinkokuRow.NYohi
        shinkokuOptionRow.NZeimuShochoName = shinkokuRow.NZeimuShochoName
        shinkokuOptionRow.NZeimuShochoNameKbn = shinkokuRow.NZeimuShochoNameKbn
        shinkokuOptionRow.NNozeichiAddressInyoMotoKbn = shinkokuRow.NNozeichiAddressInyoMotoKbn
        shinkokuOptionRow.NNozeichiAddress1 = shinkokuRow.NNozeichiAddress1
        shinkokuOptionRow.NNozeichiAddress2 = shinkokuRow.NNozeichiAddress2
        shinkokuOptionRow.NNozeichiAddressKbn = shinkokuRow.NNozeichiAddressKbn
        shinkokuOptionRow.NNozeichiTel = shinkokuRow.NNozeichiTel
        shinkokuOptionRow.NNozeichiTelKbn = shinkokuRow.NNozeichiTelKbn
        shinkokuOptionRow.NYagoFurigana = shinkokuRow.NYagoFurigana
        shinkokuOptionRow.NYagoFuriganaKbn = shinkokuRow.NYagoFuriganaKbn
        shinkokuOptionRow.NYago = shinkokuRow.NYago
        shinkokuOptionRow.NYagoKbn = shinkokuRow.NYagoKbn
        shinkokuOptionRow.NDaihyoshaFurigana = shinkokuRow.NDaihyoshaFurigana
        shinkokuOptionRow.NDaihyoshaFuriganaKbn = shinkokuRow.NDaihyoshaFuriganaKbn
        shinkokuOptionRow.NDaihyoshaName = shinkokuRow.NDaihyoshaName
        shinkokuOptionRow.NDaihyoshaNameKbn = shinkokuRow.NDaihyoshaNameKbn
        shinkokuOptionRow.NKeiriTantoshaName = shinkokuRow.NKeiriTantoshaName
        shinkokuOptionRow.NKeiriTantoshaNameKbn = shinkokuRow.NKeiriTantoshaNameKbn
        ' The taxable-period and interim-period From/To pairs are copied as they stand, with no
        ' check that From precedes To.
        shinkokuOptionRow.NFromKazeiKikan = shinkokuRow.NFromKazeiKikan
        shinkokuOptionRow.NToKazeiKikan = shinkokuRow.NToKazeiKikan
        shinkokuOptionRow.NShinkokushoKbn = shinkokuRow.NShinkokushoKbn
        shinkokuOptionRow.NFromChukanShinkokuKikan = shinkokuRow.NFromChukanShinkokuKikan
        shinkokuOptionRow.NToChukanShinkokuKikan = shinkokuRow.NToChukanShinkokuKikan
        ' Amounts 1 to 4, 15 and 16 are copied together with their Kbn columns. Amounts 5 to 14
        ' and 17 to 26 are copied without any Kbn, so those are the only per-amount values the
        ' target receives for them.
        shinkokuOptionRow.NIppanKingaku1 = shinkokuRow.NIppanKingaku1
        shinkokuOptionRow.NIppanKingaku1Kbn = shinkokuRow.NIppanKingaku1Kbn
        shinkokuOptionRow.NIppanKingaku2 = shinkokuRow.NIppanKingaku2
        shinkokuOptionRow.NIppanKingaku2Kbn = shinkokuRow.NIppanKingaku2Kbn
        shinkokuOptionRow.NIppanKingaku3 = shinkokuRow.NIppanKingaku3
        shinkokuOptionRow.NIppanKingaku3Kbn = shinkokuRow.NIppanKingaku3Kbn
        shinkokuOptionRow.NIppanKingaku4 = shinkokuRow.NIppanKingaku4
        shinkokuOptionRow.NIppanKingaku4Kbn = shinkokuRow.NIppanKingaku4Kbn
        shinkokuOptionRow.NIppanKingaku5 = shinkokuRow.NIppanKingaku5
        shinkokuOptionRow.NIppanKingaku6 = shinkokuRow.NIppanKingaku6
        shinkokuOptionRow.NIppanKingaku7 = shinkokuRow.NIppanKingaku7
        shinkokuOptionRow.NIppanKingaku8 = shinkokuRow.NIppanKingaku8
        shinkokuOptionRow.NIppanKingaku9 = shinkokuRow.NIppanKingaku9
        shinkokuOptionRow.NIppanKingaku10 = shinkokuRow.NIppanKingaku10
        shinkokuOptionRow.NIppanKingaku11 = shinkokuRow.NIppanKingaku11
        shinkokuOptionRow.NIppanKingaku12 = shinkokuRow.NIppanKingaku12
        shinkokuOptionRow.NIppanKingaku13 = shinkokuRow.NIppanKingaku13
        shinkokuOptionRow.NIppanKingaku14 = shinkokuRow.NIppanKingaku14
        shinkokuOptionRow.NIppanKingaku15 = shinkokuRow.NIppanKingaku15
        shinkokuOptionRow.NIppanKingaku15Kbn = shinkokuRow.NIppanKingaku15Kbn
        shinkokuOptionRow.NIppanKingaku16 = shinkokuRow.NIppanKingaku16
        shinkokuOptionRow.NIppanKingaku16Kbn = shinkokuRow.NIppanKingaku16Kbn
        shinkokuOptionRow.NIppanKingaku17 = shinkokuRow.NIppanKingaku17
        shinkokuOptionRow.NIppanKingaku18 = shinkokuRow.NIppanKingaku18
        shinkokuOptionRow.NIppanKingaku19 = shinkokuRow.NIppanKingaku19
        shinkokuOptionRow.NIppanKingaku20 = shinkokuRow.NIppanKingaku20
        shinkokuOptionRow.NIppanKingaku21 = shinkokuRow.NIppanKingaku21
        shinkokuOptionRow.NIppanKingaku22 = shinkokuRow.NIppanKingaku22
        shinkokuOptionRow.NIppanKingaku23 = shinkokuRow.NIppanKingaku23
        shinkokuOptionRow.NIppanKingaku24 = shinkokuRow.NIppanKingaku24
        shinkokuOptionRow.NIppanKingaku25 = shinkokuRow.NIppanKingaku25
        shinkokuOptionRow.NIppanKingaku26 = shinkokuRow.NIppanKingaku26
        ' Each method flag is copied as a Yuko/Muko pair. Both members of a pair come from the
        ' same source row, so the target keeps whatever combination the source had.
        shinkokuOptionRow.NKappuKijunYuko = shinkokuRow.NKappuKijunYuko
        shinkokuOptionRow.NKappuKijunMuko = shinkokuRow.NKappuKijunMuko
        shinkokuOptionRow.NNobebaraiKijunYuko = shinkokuRow.NNobebaraiKijunYuko
        shinkokuOptionRow.NNobebaraiKijunMuko = shinkokuRow.NNobebaraiKijunMuko
        shinkokuOptionRow.NKojiShinkoKijunYuko = shinkokuRow.NKojiShinkoKijunYuko
        shinkokuOptionRow.NKojiShinkoKijunMuko = shinkokuRow.NKojiShinkoKijunMuko
        shinkokuOptionRow.NGenkinShugiYuko = shinkokuRow.NGenkinShugiYuko
        shinkokuOptionRow.NGenkinShugiMuko = shinkokuRow.NGenkinShugiMuko
        shinkokuOptionRow.NTokureiYuko = shinkokuRow.NTokureiYuko
        shinkokuOptionRow.NTokureiMuko = shinkokuRow.NTokureiMuko
        shinkokuOptionRow.NKoujoZeigakuCalc = shinkokuRow.NKoujoZeigakuCalc
        shinkokuOptionRow.NKijunkikanKazeiuriage = shinkokuRow.NKijunkikanKazeiuriage
        ' The 3P and 4P taxable-base amounts and tax amounts are copied one to one from same-named
        ' columns.
        shinkokuOptionRow.NKazeiHyojun3PKingaku = shinkokuRow.NKazeiHyojun3PKingaku
        shinkokuOptionRow.NKazeiHyojun4PKingaku = shinkokuRow.NKazeiHyojun4PKingaku
        shinkokuOptionRow.NKazeiHyojunBlankName = shinkokuRow.NKazeiHyojunBlankKbn
        shinkokuOptionRow.NKazeiHyojunBlankKingaku = shinkokuRow.NKazeiHyojunBlankKingaku
        shinkokuOptionRow.NShohizei3PKingaku = shinkokuRow.NShohizei3PKingaku
        shinkokuOptionRow.NShohizei4PKingaku = shinkokuRow.NShohizei4PKingaku
        shinkokuOptionRow.NShohizeiBlankName = shinkokuRow.NKazeiHyojunBlankKbn
        shinkokuOptionRow.NShohizeiBlankKingaku = shinkokuRow.NShohizeiBlankKingaku
        ' The bank, branch, account and post-office fields are copied with their Kbn columns where
        ' the target defines one; YokinName, YubinkyokuName and YokinNo1/2 have none here.
        shinkokuOptionRow.NBankName = shinkokuRow.NBankName
        shinkokuOptionRow.NBankKbn = shinkokuRow.NBankKbn
        shinkokuOptionRow.NShitenName = shinkokuRow.NShitenName
        shinkokuOptionRow.NShitenNameKbn = shinkokuRow.NShitenNameKbn
        shinkokuOptionRow.NShitenKbn = shinkokuRow.NShitenKbn
        shinkokuOptionRow.NYokinName = shinkokuRow.NYokinName
        shinkokuOptionRow.NKozaBango = shinkokuRow.NKozaBango
        shinkokuOptionRow.NKozaBangoKbn = shinkokuRow.NKozaBangoKbn
        shinkokuOptionRow.NYubinkyokuName = shinkokuRow.NYubinkyokuName
        shinkokuOptionRow.NYokinNo1 = shinkokuRow.NYokinNo1
        shinkokuOptionRow.NYokinNo2 = shinkokuRow.NYokinNo2
        ' The four Rangai fields are the last columns set. Nothing follows them, so the method
        ' ends with no save, validation or AcceptChanges on the row.
        shinkokuOptionRow.NRangaiUpper1 = shinkokuRow.NRangaiUpper1
        shinkokuOptionRow.NRangaiUpper2 = shinkokuRow.NRangaiUpper2
        shinkokuOptionRow.NRangaiLower1 = shinkokuRow.NRangaiLower1
        shinkokuOptionRow.NRangaiLower2 = shinkokuRow.NRangaiLower2

    End Sub

    ''' <summary>
    ''' 付表2のデータを8%付表2-2のデータにセットする
    ''' </summary>
    Private Sub Set8PerFuhyo22DataFromFuhyo2(ByVal userContext As UserContextData)
        ' This call runs before either row is fetched, so it still takes effect even if a later
        ' Item(0) lookup throws on an empty table.
        Me.Clear8PerFuhyo1Data(userContext)

        Dim fuhyo22Row As Shz8perFhyo2_2IppanData.T_Shz8perFhyo2_2IppanRow
        Dim fuhyo2Row As ShzFhyo2IppanData.T_ShzFhyo2IppanRow

        ' Only row 0 of ShzFhyo2Ippan is read and only row 0 of Shz8perFhyo22Ippan is written.
        ' Both tables must already contain that row.
        fuhyo2Row = Me.dataResultDs.ShzFhyo2Ippan.T_ShzFhyo2Ippan.Item(0)
        fuhyo22Row = Me.dataResultDs.Shz8perFhyo22Ippan.T_Shz8perFhyo2_2Ippan.Item(0)

        fuhyo22Row.NJimushoID = fuhyo2Row.NJimushoID
        fuhyo22Row.NNaibuID = fuhyo2Row.NNaibuID
        fuhyo22Row.SetFhyo2_2Kingaku1ANull()
        fuhyo22Row.Fhyo2_2Kingaku1AKbn = False
        fuhyo22Row.NFhyo2_2Kingaku1B = fuhyo2Row.NFhyo2Kingaku1
        fuhyo22Row.NFhyo2_2Kingaku1BKbn = fuhyo2Row.NFhyo2Kingaku1Kbn
        fuhyo22Row.SetFhyo2_2Kingaku1CNull()
        fuhyo22Row.Fhyo2_2Kingaku1CKbn = False
        fuhyo22Row.SetFhyo2_2Kingaku1DNull()
        fuhyo22Row.NFhyo2_2Kingaku2D = fuhyo2Row.NFhyo2Kingaku2
        fuhyo22Row.NFhyo2_2Kingaku3D = fuhyo2Row.NFhyo2Kingaku3
        fuhyo22Row.NFhyo2_2Kingaku4D = fuhyo2Row.NFhyo2Kingaku4
        fuhyo22Row.NFhyo2_2Kingaku5D = fuhyo2Row.NFhyo2Kingaku5
        fuhyo22Row.NFhyo2_2Kingaku6D = fuhyo2Row.NFhyo2Kingaku6
        fuhyo22Row.NFhyo2_2Kingaku7D = fuhyo2Row.NFhyo2Kingaku7
        ' The taxable-sales rate and its Kbn are copied unchanged, with no conversion between the
        ' two layouts.
        fuhyo22Row.NKazeiUriageRate = fuhyo2Row.NKazeiUriageRate
        fuhyo22Row.NKazeiUriageRateKbn = fuhyo2Row.NKazeiUriageRateKbn
        fuhyo22Row.SetFhyo2_2Kingaku8ANull()
        fuhyo22Row.Fhyo2_2Kingaku8AKbn = False
        fuhyo22Row.NFhyo2_2Kingaku8B = fuhyo2Row.NFhyo2Kingaku8
        fuhyo22Row.NFhyo2_2Kingaku8BKbn = fuhyo2Row.NFhyo2Kingaku8Kbn
        fuhyo22Row.SetFhyo2_2Kingaku8CNull()
        fuhyo22Row.Fhyo2_2Kingaku8CKbn = False
        fuhyo22Row.SetFhyo2_2Kingaku8DNull()
        fuhyo22Row.SetFhyo2_2Kingaku9ANull()
        fuhyo22Row.Fhyo2_2Kingaku9AKbn = False
        fuhyo22Row.NFhyo2_2Kingaku9B = fuhyo2Row.NFhyo2Kingaku9
        fuhyo22Row.NFhyo2_2Kingaku9BKbn = fuhyo2Row.NFhyo2Kingaku9Kbn
        fuhyo22Row.SetFhyo2_2Kingaku9CNull()
        fuhyo22Row.Fhyo2_2Kingaku9CKbn = False
        fuhyo22Row.SetFhyo2_2Kingaku9DNull()
        fuhyo22Row.SetFhyo2_2Kingaku10ANull()
        fuhyo22Row.NFhyo2_2Kingaku10B = fuhyo2Row.NFhyo2Kingaku10
        fuhyo22Row.SetFhyo2_2Kingaku10CNull()
        fuhyo22Row.SetFhyo2_2Kingaku10DNull()
        fuhyo22Row.SetFhyo2_2Kingaku11ANull()
        fuhyo22Row.NFhyo2_2Kingaku11B = fuhyo2Row.NFhyo2Kingaku11
        fuhyo22Row.SetFhyo2_2Kingaku11CNull()
        fuhyo22Row.SetFhyo2_2Kingaku11DNull()
        fuhyo22Row.SetFhyo2_2Kingaku12ANull()
        fuhyo22Row.NFhyo2_2Kingaku12B = fuhyo2Row.NFhyo2Kingaku12
        fuhyo22Row.SetFhyo2_2Kingaku12CNull()
        fuhyo22Row.SetFhyo2_2Kingaku12DNull()
        fuhyo22Row.SetFhyo2_2Kingaku13ANull()
        fuhyo22Row.NFhyo2_2Kingaku13B = fuhyo2Row.NFhyo2Kingaku13
        fuhyo22Row.SetFhyo2_2Kingaku13CNull()
        fuhyo22Row.SetFhyo2_2Kingaku13DNull()
        fuhyo22Row.SetFhyo2_2Kingaku14ANull()
        fuhyo22Row.NFhyo2_2Kingaku14B = fuhyo2Row.NFhyo2Kingaku14
        fuhyo22Row.SetFhyo2_2Kingaku14CNull()
        fuhyo22Row.SetFhyo2_2Kingaku14DNull()
        fuhyo22Row.SetFhyo2_2Kingaku15ANull()
        fuhyo22Row.NFhyo2_2Kingaku15B = fuhyo2Row.NFhyo2Kingaku15
        fuhyo22Row.SetFhyo2_2Kingaku15CNull()
        fuhyo22Row.SetFhyo2_2Kingaku15DNull()
        fuhyo22Row.SetFhyo2_2Kingaku16ANull()
        fuhyo22Row.NFhyo2_2Kingaku16B = fuhyo2Row.NFhyo2Kingaku16
        fuhyo22Row.SetFhyo2_2Kingaku16CNull()
        fuhyo22Row.SetFhyo2_2Kingaku16DNull()
        fuhyo22Row.SetFhyo2_2Kingaku17ANull()
        fuhyo22Row.NFhyo2_2Kingaku17B = fuhyo2Row.NFhyo2Kingaku17
        fuhyo22Row.SetFhyo2_2Kingaku17CNull()
        fuhyo22Row.SetFhyo2_2Kingaku17DNull()
        fuhyo22Row.SetFhyo2_2Kingaku18ANull()
        fuhyo22Row.NFhyo2_2Kingaku18B = fuhyo2Row.NFhyo2Kingaku18
        fuhyo22Row.SetFhyo2_2Kingaku18CNull()
        fuhyo22Row.SetFhyo2_2Kingaku18DNull()
        fuhyo22Row.SetFhyo2_2Kingaku19ANull()
        fuhyo22Row.NFhyo2_2Kingaku19B = fuhyo2Row.NFhyo2Kingaku19
        fuhyo22Row.SetFhyo2_2Kingaku19CNull()
        fuhyo22Row.SetFhyo2_2Kingaku19DNull()
        fuhyo22Row.SetFhyo2_2Kingaku20ANull()
        fuhyo22Row.Fhyo2_2Kingaku20AKbn = False
        fuhyo22Row.NFhyo2_2Kingaku20B = fuhyo2Row.NFhyo2Kingaku20
        fuhyo22Row.NFhyo2_2Kingaku20BKbn = fuhyo2Row.NFhyo2Kingaku20Kbn
        fuhyo22Row.SetFhyo2_2Kingaku20CNull()
        fuhyo22Row.Fhyo2_2Kingaku20CKbn = False
        fuhyo22Row.SetFhyo2_2Kingaku20DNull()
        fuhyo22Row.SetFhyo2_2Kingaku21ANull()
        fuhyo22Row.Fhyo2_2Kingaku21AKbn = False
        fuhyo22Row.NFhyo2_2Kingaku21B = fuhyo2Row.NFhyo2Kingaku21
        fuhyo22Row.NFhyo2_2Kingaku21BKbn = fuhyo2Row.NFhyo2Kingaku21Kbn
        fuhyo22Row.SetFhyo2_2Kingaku21CNull()
        fuhyo22Row.Fhyo2_2Kingaku21CKbn = False
        fuhyo22Row.SetFhyo2_2Kingaku21DNull()
        fuhyo22Row.SetFhyo2_2Kingaku22ANull()
        fuhyo22Row.NFhyo2_2Kingaku22B = fuhyo2Row.NFhyo2Kingaku22
        fuhyo22Row.SetFhyo2_2Kingaku22CNull()
        fuhyo22Row.SetFhyo2_2Kingaku22DNull()

    End Sub

End Class
