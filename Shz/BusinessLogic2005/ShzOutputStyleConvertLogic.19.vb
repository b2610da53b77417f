' Fills in the columns that one form layout lacks by copying values across layouts inside the
' shared result dataset `dataResultDs`. Each method takes the first row of a source table, copies
' it onto the first row of a destination table inside a With block, and changes nothing else. The
' general return sheet goes one way only, from the V27.2 form to the 8% form. Schedule 2 goes both
' ways. Between the two schedule layouts the item numbers shift by two, because the V27.2 schedule
' has items 10 and 11 that the 8% schedule lacks.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

#Region "８%申告書、付表二のデータ変換"
    ''' <summary>
    ''' ８％申告書（一般）に不足項目をコピー
    ''' </summary>
    Private Sub Set8PerShinkokuIppanDataFromV272ShinkokuIppan()
        Dim destRow As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow
        ' Only row 0 of each table is read or written, so both tables must already hold at least
        ' one row. Indexing an empty typed table throws rather than adding a row. Destination
        ' columns not assigned below keep whatever they held before the call.
        Dim srcRow As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow = Me.dataResultDs.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0)
        destRow = Me.dataResultDs.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0)
        'V27.2不在項目をコピー
        With destRow
            ' The office and internal IDs are copied first so that the destination row refers to
            ' the same record as the source row.
            .NJimushoID = srcRow.NJimushoID
            .NNaibuID = srcRow.NNaibuID
            .NShinkokushoSofuKbn = srcRow.NShinkokushoSofuKbn
            .NShokan = srcRow.NShokan
            .NYohi = srcRow.NYohi
            .NZeimuShochoName = srcRow.NZeimuShochoName
            .NZeimuShochoNameKbn = srcRow.NZeimuShochoNameKbn
            .NNozeichiAddressInyoMotoKbn = srcRow.NNozeichiAddressInyoMotoKbn
            .NNozeichiAddress1 = srcRow.NNozeichiAddress1
            .NNozeichiAddress2 = srcRow.NNozeichiAddress2
            .NNozeichiAddressKbn = srcRow.NNozeichiAddressKbn
            .NNozeichiTel = srcRow.NNozeichiTel
            .NNozeichiTelKbn = srcRow.NNozeichiTelKbn
            .NYagoFurigana = srcRow.NYagoFurigana
            .NYagoFuriganaKbn = srcRow.NYagoFuriganaKbn
            .NYago = srcRow.NYago
            .NYagoKbn = srcRow.NYagoKbn
            .NDaihyoshaFurigana = srcRow.NDaihyoshaFurigana
            .NDaihyoshaFuriganaKbn = srcRow.NDaihyoshaFuriganaKbn
            .NDaihyoshaName = srcRow.NDaihyoshaName
            .NDaihyoshaNameKbn = srcRow.NDaihyoshaNameKbn
            ' The accounting-contact name is not taken from the source. It is always cleared to
            ' null, and its flag is set to False, so whatever the 8% row held there is discarded.
            .SetKeiriTantoshaNameNull()
            .KeiriTantoshaNameKbn = False
            .NFromKazeiKikan = srcRow.NFromKazeiKikan
            .NToKazeiKikan = srcRow.NToKazeiKikan
            .NShinkokushoKbn = srcRow.NShinkokushoKbn
            .NFromChukanShinkokuKikan = srcRow.NFromChukanShinkokuKikan
            .NToChukanShinkokuKikan = srcRow.NToChukanShinkokuKikan
            ' Amount flags are copied only for items 1–6 and 15–18. For items 7–14 and 19–26 only
            ' the amount moves, and the destination flag keeps its earlier value.
            .NIppanKingaku1 = srcRow.NIppanKingaku1
            .NIppanKingaku1Kbn = srcRow.NIppanKingaku1Kbn
            .NIppanKingaku2 = srcRow.NIppanKingaku2
            .NIppanKingaku2Kbn = srcRow.NIppanKingaku2Kbn
            .NIppanKingaku3 = srcRow.NIppanKingaku3
            .NIppanKingaku3Kbn = srcRow.NIppanKingaku3Kbn
            .NIppanKingaku4 = srcRow.NIppanKingaku4
            .NIppanKingaku4Kbn = srcRow.NIppanKingaku4Kbn
            .NIppanKingaku5 = srcRow.NIppanKingaku5
            .NIppanKingaku5Kbn = srcRow.NIppanKingaku5Kbn
            .NIppanKingaku6 = srcRow.NIppanKingaku6
            .NIppanKingaku6Kbn = srcRow.NIppanKingaku6Kbn
            .NIppanKingaku7 = srcRow.NIppanKingaku7
            .NIppanKingaku8 = srcRow.NIppanKingaku8
            .NIppanKingaku9 = srcRow.NIppanKingaku9
            .NIppanKingaku10 = srcRow.NIppanKingaku10
            .NIppanKingaku11 = srcRow.NIppanKingaku11
            .NIppanKingaku12 = srcRow.NIppanKingaku12
            .NIppanKingaku13 = srcRow.NIppanKingaku13
            .NIppanKingaku14 = srcRow.NIppanKingaku14
            .NIppanKingaku15 = srcRow.NIppanKingaku15
            .NIppanKingaku15Kbn = srcRow.NIppanKingaku15Kbn
            .NIppanKingaku16 = srcRow.NIppanKingaku16
            .NIppanKingaku16Kbn = srcRow.NIppanKingaku16Kbn
            .NIppanKingaku17 = srcRow.NIppanKingaku17
            .NIppanKingaku17Kbn = srcRow.NIppanKingaku17Kbn
            .NIppanKingaku18 = srcRow.NIppanKingaku18
            .NIppanKingaku18Kbn = srcRow.NIppanKingaku18Kbn
            .NIppanKingaku19 = srcRow.NIppanKingaku19
            .NIppanKingaku20 = srcRow.NIppanKingaku20
            .NIppanKingaku21 = srcRow.NIppanKingaku21
            .NIppanKingaku22 = srcRow.NIppanKingaku22
            .NIppanKingaku23 = srcRow.NIppanKingaku23
            .NIppanKingaku24 = srcRow.NIppanKingaku24
            .NIppanKingaku25 = srcRow.NIppanKingaku25
            .NIppanKingaku26 = srcRow.NIppanKingaku26
            ' Each accounting method is carried as a pair of "Yuko" and "Muko" columns. Both
            ' columns of each pair are copied, so the destination reproduces both states as they
            ' stood in the source.
            .NKappuKijunYuko = srcRow.NKappuKijunYuko
            .NKappuKijunMuko = srcRow.NKappuKijunMuko
            .NNobebaraiKijunYuko = srcRow.NNobebaraiKijunYuko
            .NNobebaraiKijunMuko = srcRow.NNobebaraiKijunMuko
            .NKojiShinkoKijunYuko = srcRow.NKojiShinkoKijunYuko
            .NKojiShinkoKijunMuko = srcRow.NKojiShinkoKijunMuko
            .NGenkinShugiYuko = srcRow.NGenkinShugiYuko
            .NGenkinShugiMuko = srcRow.NGenkinShugiMuko
            .NTokureiYuko = srcRow.NTokureiYuko
            .NTokureiMuko = srcRow.NTokureiMuko
            .NKoujoZeigakuCalc = srcRow.NKoujoZeigakuCalc
            ' This is the one computed value in this method. It reads the source column without
            ' the N prefix, multiplies it by 1000, and passes the result to DecimalUtil.CutDecimal
            ' with bounds of fourteen nines, positive and negative. For example, a source value of
            ' 1234 is passed as 1,234,000.
            .NKijunkikanKazeiuriage = DecimalUtil.CutDecimal(srcRow.KijunkikanKazeiuriage * 1000, 99999999999999D, -99999999999999D)
            ' The 3%, 4% and 6.3% tax-base amounts, their tax amounts, and the blank-rate entries
            ' are copied column for column with their flags. The national blank-rate tax amount
            ' has no flag column here.
            .NKazeiHyojun3PKingaku = srcRow.NKazeiHyojun3PKingaku
            .NKazeiHyojun3PKingakuKbn = srcRow.NKazeiHyojun3PKingakuKbn
            .NKazeiHyojun4PKingaku = srcRow.NKazeiHyojun4PKingaku
            .NKazeiHyojun4PKingakuKbn = srcRow.NKazeiHyojun4PKingakuKbn
            .NKazeiHyojun6_3PKingaku = srcRow.NKazeiHyojun6_3PKingaku
            .NKazeiHyojun6_3PKingakuKbn = srcRow.NKazeiHyojun6_3PKingakuKbn
            .NKazeiHyojunBlankKbn = srcRow.NKazeiHyojunBlankKbn
            .NKazeiHyojunBlankKingaku = srcRow.NKazeiHyojunBlankKingaku
            .NShohizei3PKingaku = srcRow.NShohizei3PKingaku
            .NShohizei3PKingakuKbn = srcRow.NShohizei3PKingakuKbn
            .NShohizei4PKingaku = srcRow.NShohizei4PKingaku
            .NShohizei4PKingakuKbn = srcRow.NShohizei4PKingakuKbn
            .NShohizei6_3PKingaku = srcRow.NShohizei6_3PKingaku
            .NShohizei6_3PKingakuKbn = srcRow.NShohizei6_3PKingakuKbn
            .NShohizeiBlankKingaku = srcRow.NShohizeiBlankKingaku
            ' Local consumption tax has 4% and 6.3% columns only, with no 3% entry, and each is
            ' copied with its flag.
            .NChihoShohizei4PKingaku = srcRow.NChihoShohizei4PKingaku
            .NChihoShohizei4PKingakuKbn = srcRow.NChihoShohizei4PKingakuKbn
            .NChihoShohizei6_3PKingaku = srcRow.NChihoShohizei6_3PKingaku
            .NChihoShohizei6_3PKingakuKbn = srcRow.NChihoShohizei6_3PKingakuKbn
            .NChihoShohizeiBlankKbn = srcRow.NChihoShohizeiBlankKbn
            .NChihoShohizeiBlankKingaku = srcRow.NChihoShohizeiBlankKingaku
            ' The bank, branch, account and postal-savings refund details are copied unchanged,
            ' along with their flags.
            .NBankName = srcRow.NBankName
            .NBankKbn = srcRow.NBankKbn
            .NShitenName = srcRow.NShitenName
            .NShitenNameKbn = srcRow.NShitenNameKbn
            .NShitenKbn = srcRow.NShitenKbn
            .NYokinName = srcRow.NYokinName
            .NKozaBango = srcRow.NKozaBango
            .NKozaBangoKbn = srcRow.NKozaBangoKbn
            .NYubinkyokuName = srcRow.NYubinkyokuName
            .NYokinNo1 = srcRow.NYokinNo1
            .NYokinNo2 = srcRow.NYokinNo2
            ' The upper and lower margin fields close the copy. They have no flag columns.
            .NRangaiUpper1 = srcRow.NRangaiUpper1
            .NRangaiUpper2 = srcRow.NRangaiUpper2
            .NRangaiLower1 = srcRow.NRangaiLower1
            .NRangaiLower2 = srcRow.NRangaiLower2
        End With
    End Sub

    ''' <summary>
    ''' V27.2付表２（一般）に不足項目をコピー
    ''' </summary>
    Private Sub SetV272Fuhyo2DataFrom8PerFhyo2()
        ' The direction is the reverse of the method below. Here the 8% schedule 2 row is the
        ' source and the V27.2 schedule 2 row is the destination, and again only row 0 of each is
        ' used.
        Dim srcRow As Shz8perFhyo2IppanData.T_Shz8perFhyo2IppanRow = Me.dataResultDs.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0)
        Dim destRow As ShzV272Fhyo2IppanData.T_ShzV272Fhyo2IppanRow = Me.dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0)
        'V27.2不在項目をコピー
        With destRow
            .NJimushoID = srcRow.NJimushoID
            .NNaibuID = srcRow.NNaibuID
            ' Items 1–9 and the taxable-sales ratio have the same numbering in both layouts, so
            ' they copy one to one.
            .NFhyo2Kingaku1 = srcRow.NFhyo2Kingaku1
            .NFhyo2Kingaku1Kbn = srcRow.NFhyo2Kingaku1Kbn
            .NFhyo2Kingaku2 = srcRow.NFhyo2Kingaku2
            .NFhyo2Kingaku3 = srcRow.NFhyo2Kingaku3
            .NFhyo2Kingaku4 = srcRow.NFhyo2Kingaku4
            .NFhyo2Kingaku5 = srcRow.NFhyo2Kingaku5
            .NFhyo2Kingaku6 = srcRow.NFhyo2Kingaku6
            .NFhyo2Kingaku7 = srcRow.NFhyo2Kingaku7
            .NKazeiUriageRate = srcRow.NKazeiUriageRate
            .NKazeiUriageRateKbn = srcRow.NKazeiUriageRateKbn
            .NFhyo2Kingaku8 = srcRow.NFhyo2Kingaku8
            .NFhyo2Kingaku8Kbn = srcRow.NFhyo2Kingaku8Kbn
            .NFhyo2Kingaku9 = srcRow.NFhyo2Kingaku9
            .NFhyo2Kingaku9Kbn = srcRow.NFhyo2Kingaku9Kbn
            ' Items 10 and 11 exist only in the V27.2 layout. They have no 8% counterpart, so they
            ' are nulled and item 11's flag is set to False instead of being left stale.
            .SetFhyo2Kingaku10Null()
            .SetFhyo2Kingaku11Null()
            .Fhyo2Kingaku11Kbn = False
            ' From here each 8% item n lands in V27.2 item n+2. For example, 8% item 10 goes to
            ' V27.2 item 12, and 8% item 22 goes to V27.2 item 24.
            .NFhyo2Kingaku12 = srcRow.NFhyo2Kingaku10
            .NFhyo2Kingaku13 = srcRow.NFhyo2Kingaku11
            .NFhyo2Kingaku14 = srcRow.NFhyo2Kingaku12
            .NFhyo2Kingaku15 = srcRow.NFhyo2Kingaku13
            .NFhyo2Kingaku16 = srcRow.NFhyo2Kingaku14
            .NFhyo2Kingaku17 = srcRow.NFhyo2Kingaku15
            .NFhyo2Kingaku18 = srcRow.NFhyo2Kingaku16
            .NFhyo2Kingaku19 = srcRow.NFhyo2Kingaku17
            .NFhyo2Kingaku20 = srcRow.NFhyo2Kingaku18
            .NFhyo2Kingaku21 = srcRow.NFhyo2Kingaku19
            .NFhyo2Kingaku22 = srcRow.NFhyo2Kingaku20
            ' The two flags follow the same shift: 8% flag 20 goes to V27.2 flag 22, and 8% flag
            ' 21 goes to V27.2 flag 23. The other shifted items carry no flag.
            .NFhyo2Kingaku22Kbn = srcRow.NFhyo2Kingaku20Kbn
            .NFhyo2Kingaku23 = srcRow.NFhyo2Kingaku21
            .NFhyo2Kingaku23Kbn = srcRow.NFhyo2Kingaku21Kbn
            ' The last 8% item, 22, fills the last V27.2 item, 24. Any change to either layout's
            ' item count has to update this offset in both schedule methods.
            .NFhyo2Kingaku24 = srcRow.NFhyo2Kingaku22
        End With
    End Sub

    ''' <summary>
    ''' ８％申告書（一般）の付表２に不足項目をコピー
    ''' </summary>
    Private Sub Set8PerFuhyo2DataFromV272Fhyo2()
        Dim destRow As Shz8perFhyo2IppanData.T_Shz8perFhyo2IppanRow
        ' This method reverses the schedule 2 mapping above, reading the V27.2 row and writing the
        ' 8% row, both at index 0.
        Dim srcRow As ShzV272Fhyo2IppanData.T_ShzV272Fhyo2IppanRow = Me.dataResultDs.ShzV272Fhyo2Ippan.T_ShzV272Fhyo2Ippan(0)
        destRow = Me.dataResultDs.Shz8perFhyo2Ippan.T_Shz8perFhyo2Ippan(0)
        'V27.2不在項目をコピー
        With destRow
            .NJimushoID = srcRow.NJimushoID
            .NNaibuID = srcRow.NNaibuID
            ' Items 1–9 and the taxable-sales ratio keep their numbers in this direction too.
            .NFhyo2Kingaku1 = srcRow.NFhyo2Kingaku1
            .NFhyo2Kingaku1Kbn = srcRow.NFhyo2Kingaku1Kbn
            .NFhyo2Kingaku2 = srcRow.NFhyo2Kingaku2
            .NFhyo2Kingaku3 = srcRow.NFhyo2Kingaku3
            .NFhyo2Kingaku4 = srcRow.NFhyo2Kingaku4
            .NFhyo2Kingaku5 = srcRow.NFhyo2Kingaku5
            .NFhyo2Kingaku6 = srcRow.NFhyo2Kingaku6
            .NFhyo2Kingaku7 = srcRow.NFhyo2Kingaku7
            .NKazeiUriageRate = srcRow.NKazeiUriageRate
            .NKazeiUriageRateKbn = srcRow.NKazeiUriageRateKbn
            .NFhyo2Kingaku8 = srcRow.NFhyo2Kingaku8
            .NFhyo2Kingaku8Kbn = srcRow.NFhyo2Kingaku8Kbn
            .NFhyo2Kingaku9 = srcRow.NFhyo2Kingaku9
            .NFhyo2Kingaku9Kbn = srcRow.NFhyo2Kingaku9Kbn
            ' V27.2 item n goes back to 8% item n−2. For example, V27.2 item 12 becomes 8% item
            ' 10. V27.2 items 10 and 11 are never read, so their values do not survive a round
            ' trip through the 8% row.
            .NFhyo2Kingaku10 = srcRow.NFhyo2Kingaku12
            .NFhyo2Kingaku11 = srcRow.NFhyo2Kingaku13
            .NFhyo2Kingaku12 = srcRow.NFhyo2Kingaku14
            .NFhyo2Kingaku13 = srcRow.NFhyo2Kingaku15
            .NFhyo2Kingaku14 = srcRow.NFhyo2Kingaku16
            .NFhyo2Kingaku15 = srcRow.NFhyo2Kingaku17
            .NFhyo2Kingaku16 = srcRow.NFhyo2Kingaku18
            .NFhyo2Kingaku17 = srcRow.NFhyo2Kingaku19
            .NFhyo2Kingaku18 = srcRow.NFhyo2Kingaku20
            .NFhyo2Kingaku19 = srcRow.NFhyo2Kingaku21
            .NFhyo2Kingaku20 = srcRow.NFhyo2Kingaku22
            ' V27.2 flags 22 and 23 return to 8% flags 20 and 21, which mirrors the forward
            ' mapping.
            .NFhyo2Kingaku20Kbn = srcRow.NFhyo2Kingaku22Kbn
            .NFhyo2Kingaku21 = srcRow.NFhyo2Kingaku23
            .NFhyo2Kingaku21Kbn = srcRow.NFhyo2Kingaku23Kbn
            ' V27.2 item 24 closes the mapping as 8% item 22. These two schedule methods should be
            ' kept as exact mirrors of each other.
            .NFhyo2Kingaku22 = srcRow.NFhyo2Kingaku24
        End With
    End Sub


#End Region

End Class
