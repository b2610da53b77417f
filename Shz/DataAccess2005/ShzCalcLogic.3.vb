Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace
Partial Public Class ShzCalcLogic

#Region "計算処理(不動産所得)"

    ''' <summary>
    ''' 不動産所得計算処理
    ''' </summary>
    Public Function KazeiTorihikiF(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '不動産所得課税取引金額(F)
        Dim shzFudosanKazeiRow As DataRow = ds.Tables("T_ShzFudosanKazei").Rows(0)

        With shzFudosanKazeiRow
            '1行目ブロック
            .Item("FudosanKazei1C") = NDec(.Item("FudosanKazei1A"), False) - NDec(.Item("FudosanKazei1B"), False)
            .Item("FudosanKazei2C") = NDec(.Item("FudosanKazei2A"), False) - NDec(.Item("FudosanKazei2B"), False)
            .Item("FudosanKazei3C") = NDec(.Item("FudosanKazei3A"), False) - NDec(.Item("FudosanKazei3B"), False)
            '2～4行目ブロック
            .Item("FudosanKazei5C") = NDec(.Item("FudosanKazei5A"), False) - NDec(.Item("FudosanKazei5B"), False)
            .Item("FudosanKazei7C") = NDec(.Item("FudosanKazei7A"), False)
            .Item("FudosanKazei10C") = NDec(.Item("FudosanKazei10A"), False) - NDec(.Item("FudosanKazei10B"), False)
            .Item("FudosanKazei11C") = NDec(.Item("FudosanKazei11A"), False) - NDec(.Item("FudosanKazei11B"), False)
            .Item("FudosanKazei12C") = NDec(.Item("FudosanKazei12A"), False) - NDec(.Item("FudosanKazei12B"), False)
            .Item("FudosanKazei13C") = NDec(.Item("FudosanKazei13A"), False) - NDec(.Item("FudosanKazei13B"), False)
            .Item("FudosanKazei6B") = NDec(.Item("FudosanKazei6A"), False)
            .Item("FudosanKazei8B") = NDec(.Item("FudosanKazei8A"), False)
            .Item("FudosanKazei9B") = NDec(.Item("FudosanKazei9A"), False)
            '合計(1～3行目)
            .Item("FudosanKazei4A") = NDec(.Item("FudosanKazei1A"), False) + NDec(.Item("FudosanKazei2A"), False) + NDec(.Item("FudosanKazei3A"), False)
            ' 4C below sums the C values written above, so those differences must be computed
            ' before it, or it would total stale values.
            .Item("FudosanKazei4B") = NDec(.Item("FudosanKazei1B"), False) + NDec(.Item("FudosanKazei2B"), False) + NDec(.Item("FudosanKazei3B"), False)
            .Item("FudosanKazei4C") = NDec(.Item("FudosanKazei1C"), False) + NDec(.Item("FudosanKazei2C"), False) + NDec(.Item("FudosanKazei3C"), False)
            '2～4行目ブロック合計
            .Item("FudosanKazei14A") = NDec(.Item("FudosanKazei5A"), False) + NDec(.Item("FudosanKazei6A"), False) + NDec(.Item("FudosanKazei7A"), False) + NDec(.Item("FudosanKazei8A"), False) + NDec(.Item("FudosanKazei9A"), False) + NDec(.Item("FudosanKazei10A"), False) + NDec(.Item("FudosanKazei11A"), False) + NDec(.Item("FudosanKazei12A"), False) + NDec(.Item("FudosanKazei13A"), False)
            .Item("FudosanKazei14B") = NDec(.Item("FudosanKazei5B"), False) + NDec(.Item("FudosanKazei6B"), False) + NDec(.Item("FudosanKazei8B"), False) + NDec(.Item("FudosanKazei9B"), False) + NDec(.Item("FudosanKazei10B"), False) + NDec(.Item("FudosanKazei11B"), False) + NDec(.Item("FudosanKazei12B"), False) + NDec(.Item("FudosanKazei13B"), False)
            .Item("FudosanKazei14C") = NDec(.Item("FudosanKazei5C"), False) + NDec(.Item("FudosanKazei7C"), False) + NDec(.Item("FudosanKazei10C"), False) + NDec(.Item("FudosanKazei11C"), False) + NDec(.Item("FudosanKazei12C"), False) + NDec(.Item("FudosanKazei13C"), False)
            ' Depends on 4A and 14A computed just above. Example: 4A = 5000 and 14A = 1200 give
            ' 15A = 3800.
            .Item("FudosanKazei15A") = NDec(.Item("FudosanKazei4A"), False) - NDec(.Item("FudosanKazei14A"), False)
        End With

        ' The bounds are plus and minus 99,999,999,999,999. The DataSet that DatasetLimitCheck
        ' returns replaces ds, so callers should use the return value.
        ds = DatasetLimitCheck(ds, "T_ShzFudosanKazei", 99999999999999D, -99999999999999D)

        Return ds
    End Function

#End Region

#Region "計算処理(課税売上)"

    ''' <summary>
    ''' 課税売上計算処理
    ''' </summary>
    Public Function KazeiUriage(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '課税売上(I) 
        Dim shzKazeiUriageRow As DataRow = ds.Tables("T_ShzKazeiUriage").Rows(0)
        '事業所得課税(L) 
        Dim shzJigyoKazeiRow As DataRow = ds.Tables("T_ShzJigyoKazei").Rows(0)
        '農業課税(K) 
        Dim shzNogyoKazeiRow As DataRow = ds.Tables("T_ShzNogyoKazei").Rows(0)
        '不動産所得課税(F) 
        Dim shzFudosanKazeiRow As DataRow = ds.Tables("T_ShzFudosanKazei").Rows(0)
        '確定申告情報(A)
        Dim mCmmKomonsakiInfoRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)


        ' Each table read above must have a row 0, or the Rows(0) access throws before any value
        ' is written.
        With shzKazeiUriageRow
            '手入力
            If NBool(.Item("KazeiUriageKingaku1Kbn")) = False Then
                .Item("KazeiUriageKingaku1") = NDec(shzJigyoKazeiRow.Item("JigyoKazei1A"), False)
            End If
            If NBool(.Item("KazeiUriageKingaku2Kbn")) = False Then
                .Item("KazeiUriageKingaku2") = NDec(shzJigyoKazeiRow.Item("JigyoKazei1B"), False)
            End If
            If NBool(.Item("KazeiUriageKingaku4Kbn")) = False Then
                .Item("KazeiUriageKingaku4") = NDec(shzNogyoKazeiRow.Item("NogyoKazei4A"), False)
            End If
            If NBool(.Item("KazeiUriageKingaku5Kbn")) = False Then
                .Item("KazeiUriageKingaku5") = NDec(shzNogyoKazeiRow.Item("NogyoKazei4B"), False)
            End If
            If NBool(.Item("KazeiUriageKingaku7Kbn")) = False Then
                .Item("KazeiUriageKingaku7") = NDec(shzFudosanKazeiRow.Item("FudosanKazei4A"), False)
            End If
            If NBool(.Item("KazeiUriageKingaku8Kbn")) = False Then
                .Item("KazeiUriageKingaku8") = NDec(shzFudosanKazeiRow.Item("FudosanKazei4B"), False)
            End If
            '連動チェックボックスなし
            .Item("KazeiUriageKingaku3") = NDec(.Item("KazeiUriageKingaku1"), False) - NDec(.Item("KazeiUriageKingaku2"), False)
            .Item("KazeiUriageKingaku6") = NDec(.Item("KazeiUriageKingaku4"), False) - NDec(.Item("KazeiUriageKingaku5"), False)
            .Item("KazeiUriageKingaku9") = NDec(.Item("KazeiUriageKingaku7"), False) - NDec(.Item("KazeiUriageKingaku8"), False)
            .Item("KazeiUriageKingaku12") = NDec(.Item("KazeiUriageKingaku10"), False) - NDec(.Item("KazeiUriageKingaku11"), False)
            .Item("KazeiUriageKingaku15") = NDec(.Item("KazeiUriageKingaku13"), False) - NDec(.Item("KazeiUriageKingaku14"), False)
            ' Adds the five net lines, which must be computed first. Example: 3 = 800, 6 = 0, 9 =
            ' 250, 12 = 0 and 15 = 0 give 1050.
            .Item("KazeiUriageKingaku16") = NDec(.Item("KazeiUriageKingaku3"), False) + NDec(.Item("KazeiUriageKingaku6"), False) + NDec(.Item("KazeiUriageKingaku9"), False) + NDec(.Item("KazeiUriageKingaku12"), False) + NDec(.Item("KazeiUriageKingaku15"), False)
            .Item("KazeiUriage16Zeikomi") = NDec(.Item("KazeiUriageKingaku16"), False) + NDec(.Item("KazeiUriageKariuke"), False)
            ' Multiplies before dividing. 1050 * 100 / 105 is exactly 1000, while 1000 gives
            ' 952.38…, which RoundDown receives with 0 as its second argument.
            .Item("KazeiUriageKingaku17") = RoundDown(NDec(.Item("KazeiUriage16Zeikomi"), False) * 100 / 105, 0)

        End With

        ds = DatasetLimitCheck(ds, "T_ShzKazeiUriage", 99999999999999D, -99999999999999D)

        Return ds

    End Function

#End Region

#Region "計算処理(課税仕入)"

    ''' <summary>
    ''' 課税仕入計算処理
    ''' </summary>
    Public Function KazeiShire(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '課税仕入(J) 
        Dim shzKazeiShiireRow As DataRow = ds.Tables("T_ShzKazeiShiire").Rows(0)
        '事業所得課税(L) 
        Dim shzJigyoKazeiRow As DataRow = ds.Tables("T_ShzJigyoKazei").Rows(0)
        '農業課税(K) 
        Dim shzNogyoKazeiRow As DataRow = ds.Tables("T_ShzNogyoKazei").Rows(0)
        '不動産所得課税(F) 
        Dim shzFudosanKazeiRow As DataRow = ds.Tables("T_ShzFudosanKazei").Rows(0)
        '確定申告情報(A)
        Dim mCmmKomonsakiInfoRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        ' Follows the same linked-or-entered rule as the sales method, with a false flag pulling
        ' the source amount.
        With shzKazeiShiireRow
            If NBool(.Item("KazeiShiireKingaku1Kbn")) = False Then
                .Item("KazeiShiireKingaku1") = NDec(shzJigyoKazeiRow.Item("JigyoKazei3A"), False) + NDec(shzJigyoKazeiRow.Item("JigyoKazei32A"), False)
            End If
            If NBool(.Item("KazeiShiireKingaku2Kbn")) = False Then
                .Item("KazeiShiireKingaku2") = NDec(shzJigyoKazeiRow.Item("JigyoKazei3B"), False) + NDec(shzJigyoKazeiRow.Item("JigyoKazei32B"), False)
            End If
            If NBool(.Item("KazeiShiireKingaku4Kbn")) = False Then
                .Item("KazeiShiireKingaku4") = NDec(shzNogyoKazeiRow.Item("NogyoKazei31A"), False)
            End If
            If NBool(.Item("KazeiShiireKingaku5Kbn")) = False Then
                .Item("KazeiShiireKingaku5") = NDec(shzNogyoKazeiRow.Item("NogyoKazei31B"), False)
            End If
            If NBool(.Item("KazeiShiireKingaku7Kbn")) = False Then
                .Item("KazeiShiireKingaku7") = NDec(shzFudosanKazeiRow.Item("FudosanKazei14A"), False)
            End If
            If NBool(.Item("KazeiShiireKingaku8Kbn")) = False Then
                .Item("KazeiShiireKingaku8") = NDec(shzFudosanKazeiRow.Item("FudosanKazei14B"), False)
            End If
            '連動チェックボックスなし
            .Item("KazeiShiireKingaku3") = NDec(.Item("KazeiShiireKingaku1"), False) - NDec(.Item("KazeiShiireKingaku2"), False)
            .Item("KazeiShiireKingaku6") = NDec(.Item("KazeiShiireKingaku4"), False) - NDec(.Item("KazeiShiireKingaku5"), False)
            .Item("KazeiShiireKingaku9") = NDec(.Item("KazeiShiireKingaku7"), False) - NDec(.Item("KazeiShiireKingaku8"), False)
            .Item("KazeiShiireKingaku12") = NDec(.Item("KazeiShiireKingaku10"), False) - NDec(.Item("KazeiShiireKingaku11"), False)
            .Item("KazeiShiireKingaku15") = NDec(.Item("KazeiShiireKingaku13"), False) - NDec(.Item("KazeiShiireKingaku14"), False)
            .Item("KazeiShiireKingaku16") = NDec(.Item("KazeiShiireKingaku3"), False) + NDec(.Item("KazeiShiireKingaku6"), False) + NDec(.Item("KazeiShiireKingaku9"), False) + NDec(.Item("KazeiShiireKingaku12"), False) + NDec(.Item("KazeiShiireKingaku15"), False)
            .Item("KazeiShiire16Zeikomi") = NDec(.Item("KazeiShiireKingaku16"), False) + NDec(.Item("KazeiShiireKaribarai"), False)
            ' Uses a 4/105 ratio rather than the 100/105 of the sales side. 2100 * 4 / 105 = 80,
            ' while 1000 gives 38.095…, which is passed to RoundDown with 0.
            .Item("KazeiShiireKingaku17") = RoundDown(NDec(.Item("KazeiShiire16Zeikomi"), False) * 4 / 105, 0)
        End With

        ' Same bounds as the other two tables, applied only to T_ShzKazeiShiire, and the returned
        ' DataSet again replaces ds.
        ds = DatasetLimitCheck(ds, "T_ShzKazeiShiire", 99999999999999D, -99999999999999D)

        Return ds

    End Function

#End Region
End Class
