' Copies the header values of the first 8per general return row into the first V272 general return
' row, both held in the shared result dataset, so the V272 output carries fields the extraction
' step left unset. One private method of the partial class does this by assigning the values field
' by field. Only one value is changed on the way. The method relies on shared state: dataResultDs
' must already hold both tables, with at least one row in each, before it runs.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.DataAccess2005
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Partial Public Class ShzOutputStyleConvertLogic
    Inherits BusinessLogicBase

    '抽出データDS

#Region " 抽出段階で未実装のデータをセット "

    ''' <summary>
    ''' 抽出段階で未実装の情報を上書きする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetV272ShinkokuIppanDataFrom8PerShinkokuIppan()

        ' Only row 0 of each table is used, and any further rows are ignored. An empty table makes
        ' this index lookup throw before anything is copied.
        Dim data8per As Shz8perShinkokushoIppanData.T_Shz8perShinkokushoIppanRow = Me.dataResultDs.Shz8perShinkokushoIppan.T_Shz8perShinkokushoIppan(0)
        ' The V272 row is changed in place, so the copied values are seen by any later reader of
        ' dataResultDs. No rows are added to or removed from either table.
        Dim dataV272 As ShzV272ShinkokushoIppanData.T_ShzV272ShinkokushoIppanRow = Me.dataResultDs.ShzV272ShinkokushoIppan.T_ShzV272ShinkokushoIppan(0)

        '農協
        dataV272.NJimushoID = data8per.NJimushoID
        ' Each assignment from here on overwrites the target without a check, including any value
        ' the V272 row already held. The 8per row is therefore the only source for these columns.
        dataV272.NNaibuID = data8per.NNaibuID
        dataV272.NShinkokushoSofuKbn = data8per.NShinkokushoSofuKbn
        dataV272.NShokan = data8per.NShokan
        dataV272.NYohi = data8per.NYohi

        ' Most display fields are copied together with their Kbn companion column, so a value and
        ' its flag stay in step after the copy.
        dataV272.NZeimuShochoName = data8per.NZeimuShochoName
        dataV272.NZeimuShochoNameKbn = data8per.NZeimuShochoNameKbn
        dataV272.NNozeichiAddressInyoMotoKbn = data8per.NNozeichiAddressInyoMotoKbn
        dataV272.NNozeichiAddress1 = data8per.NNozeichiAddress1
        dataV272.NNozeichiAddress2 = data8per.NNozeichiAddress2
        dataV272.NNozeichiAddressKbn = data8per.NNozeichiAddressKbn
        dataV272.NNozeichiTel = data8per.NNozeichiTel
        dataV272.NNozeichiTelKbn = data8per.NNozeichiTelKbn
        dataV272.NYagoFurigana = data8per.NYagoFurigana
        dataV272.NYagoFuriganaKbn = data8per.NYagoFuriganaKbn
        dataV272.NYago = data8per.NYago
        dataV272.NYagoKbn = data8per.NYagoKbn
        dataV272.NDaihyoshaFurigana = data8per.NDaihyoshaFurigana
        dataV272.NDaihyoshaFuriganaKbn = data8per.NDaihyoshaFuriganaKbn
        dataV272.NDaihyoshaName = data8per.NDaihyoshaName
        dataV272.NDaihyoshaNameKbn = data8per.NDaihyoshaNameKbn
        ' The taxable period bounds are copied as they are. No check is made that the start comes
        ' before the end.
        dataV272.NFromKazeiKikan = data8per.NFromKazeiKikan
        dataV272.NToKazeiKikan = data8per.NToKazeiKikan
        dataV272.NShinkokushoKbn = data8per.NShinkokushoKbn

        dataV272.NFromChukanShinkokuKikan = data8per.NFromChukanShinkokuKikan
        dataV272.NToChukanShinkokuKikan = data8per.NToChukanShinkokuKikan
        ' Amounts 1 through 6 carry a Kbn companion. Amounts 7 through 14 below are copied without
        ' one, so only the amount changes for those.
        dataV272.NIppanKingaku1 = data8per.NIppanKingaku1
        dataV272.NIppanKingaku1Kbn = data8per.NIppanKingaku1Kbn
        dataV272.NIppanKingaku2 = data8per.NIppanKingaku2
        dataV272.NIppanKingaku2Kbn = data8per.NIppanKingaku2Kbn
        dataV272.NIppanKingaku3 = data8per.NIppanKingaku3
        dataV272.NIppanKingaku3Kbn = data8per.NIppanKingaku3Kbn
        dataV272.NIppanKingaku4 = data8per.NIppanKingaku4
        dataV272.NIppanKingaku4Kbn = data8per.NIppanKingaku4Kbn
        dataV272.NIppanKingaku5 = data8per.NIppanKingaku5
        dataV272.NIppanKingaku5Kbn = data8per.NIppanKingaku5Kbn
        dataV272.NIppanKingaku6 = data8per.NIppanKingaku6
        dataV272.NIppanKingaku6Kbn = data8per.NIppanKingaku6Kbn

        dataV272.NIppanKingaku7 = data8per.NIppanKingaku7
        dataV272.NIppanKingaku8 = data8per.NIppanKingaku8
        dataV272.NIppanKingaku9 = data8per.NIppanKingaku9
        dataV272.NIppanKingaku10 = data8per.NIppanKingaku10
        dataV272.NIppanKingaku11 = data8per.NIppanKingaku11
        dataV272.NIppanKingaku12 = data8per.NIppanKingaku12
        dataV272.NIppanKingaku13 = data8per.NIppanKingaku13
        dataV272.NIppanKingaku14 = data8per.NIppanKingaku14

        ' Amounts 15 through 18 again carry Kbn companions, while amounts 19 through 26 are copied
        ' alone.
        dataV272.NIppanKingaku15 = data8per.NIppanKingaku15
        dataV272.NIppanKingaku15Kbn = data8per.NIppanKingaku15Kbn
        dataV272.NIppanKingaku16 = data8per.NIppanKingaku16
        dataV272.NIppanKingaku16Kbn = data8per.NIppanKingaku16Kbn
        dataV272.NIppanKingaku17 = data8per.NIppanKingaku17
        dataV272.NIppanKingaku17Kbn = data8per.NIppanKingaku17Kbn
        dataV272.NIppanKingaku18 = data8per.NIppanKingaku18
        dataV272.NIppanKingaku18Kbn = data8per.NIppanKingaku18Kbn
        dataV272.NIppanKingaku19 = data8per.NIppanKingaku19
        dataV272.NIppanKingaku20 = data8per.NIppanKingaku20
        dataV272.NIppanKingaku21 = data8per.NIppanKingaku21
        dataV272.NIppanKingaku22 = data8per.NIppanKingaku22
        dataV272.NIppanKingaku23 = data8per.NIppanKingaku23
        dataV272.NIppanKingaku24 = data8per.NIppanKingaku24

        dataV272.NIppanKingaku25 = data8per.NIppanKingaku25
        dataV272.NIppanKingaku26 = data8per.NIppanKingaku26
        ' Each accounting method has a separate Yuko column and Muko column. Both are copied, and
        ' neither is derived from the other.
        dataV272.NKappuKijunYuko = data8per.NKappuKijunYuko
        dataV272.NKappuKijunMuko = data8per.NKappuKijunMuko
        dataV272.NNobebaraiKijunYuko = data8per.NNobebaraiKijunYuko
        dataV272.NNobebaraiKijunMuko = data8per.NNobebaraiKijunMuko
        dataV272.NKojiShinkoKijunYuko = data8per.NKojiShinkoKijunYuko
        dataV272.NKojiShinkoKijunMuko = data8per.NKojiShinkoKijunMuko
        dataV272.NGenkinShugiYuko = data8per.NGenkinShugiYuko
        dataV272.NGenkinShugiMuko = data8per.NGenkinShugiMuko
        dataV272.NTokureiYuko = data8per.NTokureiYuko
        dataV272.NTokureiMuko = data8per.NTokureiMuko

        dataV272.NKoujoZeigakuCalc = data8per.NKoujoZeigakuCalc
        ' This is the only value that is transformed. It is read from KijunkikanKazeiuriage rather
        ' than an N-prefixed column, divided by 1000, and passed to RoundDown with zero digits.
        ' For example, 12,345,678 becomes 12345.678 before rounding. Because Option Strict is Off,
        ' the result is converted implicitly to the target column's type.
        dataV272.NKijunkikanKazeiuriage = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(data8per.KijunkikanKazeiuriage / 1000, 0)
        dataV272.NKazeiHyojun3PKingaku = data8per.NKazeiHyojun3PKingaku
        dataV272.NKazeiHyojun3PKingakuKbn = data8per.NKazeiHyojun3PKingakuKbn
        dataV272.NKazeiHyojun4PKingaku = data8per.NKazeiHyojun4PKingaku
        dataV272.NKazeiHyojun4PKingakuKbn = data8per.NKazeiHyojun4PKingakuKbn
        ' The 3, 4 and 6_3 rate groups are copied as amount and Kbn pairs. Among the national tax
        ' columns, NShohizeiBlankKingaku is copied without a Kbn column.
        dataV272.NKazeiHyojun6_3PKingaku = data8per.NKazeiHyojun6_3PKingaku
        dataV272.NKazeiHyojun6_3PKingakuKbn = data8per.NKazeiHyojun6_3PKingakuKbn
        dataV272.NKazeiHyojunBlankKbn = data8per.NKazeiHyojunBlankKbn
        dataV272.NKazeiHyojunBlankKingaku = data8per.NKazeiHyojunBlankKingaku
        dataV272.NShohizei3PKingaku = data8per.NShohizei3PKingaku
        dataV272.NShohizei3PKingakuKbn = data8per.NShohizei3PKingakuKbn
        dataV272.NShohizei4PKingaku = data8per.NShohizei4PKingaku
        dataV272.NShohizei4PKingakuKbn = data8per.NShohizei4PKingakuKbn
        dataV272.NShohizei6_3PKingaku = data8per.NShohizei6_3PKingaku
        dataV272.NShohizei6_3PKingakuKbn = data8per.NShohizei6_3PKingakuKbn
        dataV272.NShohizeiBlankKingaku = data8per.NShohizeiBlankKingaku
        dataV272.NChihoShohizei4PKingaku = data8per.NChihoShohizei4PKingaku
        dataV272.NChihoShohizei4PKingakuKbn = data8per.NChihoShohizei4PKingakuKbn
        dataV272.NChihoShohizei6_3PKingaku = data8per.NChihoShohizei6_3PKingaku
        dataV272.NChihoShohizei6_3PKingakuKbn = data8per.NChihoShohizei6_3PKingakuKbn
        dataV272.NChihoShohizeiBlankKbn = data8per.NChihoShohizeiBlankKbn
        dataV272.NChihoShohizeiBlankKingaku = data8per.NChihoShohizeiBlankKingaku

        ' Bank and branch details are copied field by field. NYokinName and NYubinkyokuName have
        ' no companion flag here.
        dataV272.NBankName = data8per.NBankName
        dataV272.NBankKbn = data8per.NBankKbn
        dataV272.NShitenName = data8per.NShitenName
        dataV272.NShitenNameKbn = data8per.NShitenNameKbn
        dataV272.NShitenKbn = data8per.NShitenKbn
        dataV272.NYokinName = data8per.NYokinName
        dataV272.NKozaBango = data8per.NKozaBango
        dataV272.NKozaBangoKbn = data8per.NKozaBangoKbn
        dataV272.NYubinkyokuName = data8per.NYubinkyokuName

        ' The deposit numbers and the upper and lower margin lines are the last values copied.
        ' Nothing after them touches the V272 row.
        dataV272.NYokinNo1 = data8per.NYokinNo1
        dataV272.NYokinNo2 = data8per.NYokinNo2
        dataV272.NRangaiUpper1 = data8per.NRangaiUpper1
        dataV272.NRangaiUpper2 = data8per.NRangaiUpper2
        dataV272.NRangaiLower1 = data8per.NRangaiLower1
        dataV272.NRangaiLower2 = data8per.NRangaiLower2

        '基幹ロジックで取得済みの情報は再取得しない
    End Sub

#End Region


End Class
