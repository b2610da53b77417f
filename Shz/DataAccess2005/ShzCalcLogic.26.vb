' Computes the derived amount columns of three single-row tables in the DataSet and returns the
' same DataSet after a per-table amount-length check. ShzV272KazeiTorihikiF fills row totals and
' differences in T_ShzV272FudosanKazei. ShzV272KazeiUriage and ShzV272KazeiShire copy figures from
' the JigyoKazei, NogyoKazei and FudosanKazei rows into their own rows and derive net, total and
' tax-rate figures from them. Those two read FudosanKazei4A/4B and 14A/14B, which only the first
' method writes, so it must run before them for those figures to be current.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' 付表２７２ 課税取引金額計算書計算
    ''' </summary>
    Function ShzV272KazeiTorihikiF(userContext As UserContextData, ds As DataSet) As DataSet

        ' A DataSet without this table is handed back unchanged, so callers can run every
        ' calculation without checking which tables are present.
        If ds.Tables.Contains("T_ShzV272FudosanKazei") = False Then Return ds

        ' Only the first row is used; an empty table throws at Rows(0) rather than skipping the
        ' calculation.
        Dim rowShzV272FudosanKazei As DataRow = ds.Tables("T_ShzV272FudosanKazei").Rows(0)

        With (rowShzV272FudosanKazei)
            '価額及び文字数制限チェックで０を取り扱わなくなったので、差額＝価額 とする   2015.07.09
            .Item("FudosanKazei1C") = NDec(.Item("FudosanKazei1A")) - NDec(.Item("FudosanKazei1B"))
            .Item("FudosanKazei2C") = NDec(.Item("FudosanKazei2A")) - NDec(.Item("FudosanKazei2B"))
            .Item("FudosanKazei3C") = NDec(.Item("FudosanKazei3A")) - NDec(.Item("FudosanKazei3B"))
            .Item("FudosanKazei5C") = NDec(.Item("FudosanKazei5A")) - NDec(.Item("FudosanKazei5B"))
            ' Row 7 has no B amount subtracted here, so its C column is just its A value.
            .Item("FudosanKazei7C") = NDec(.Item("FudosanKazei7A"))
            .Item("FudosanKazei10C") = NDec(.Item("FudosanKazei10A")) - NDec(.Item("FudosanKazei10B"))
            .Item("FudosanKazei11C") = NDec(.Item("FudosanKazei11A")) - NDec(.Item("FudosanKazei11B"))
            .Item("FudosanKazei12C") = NDec(.Item("FudosanKazei12A")) - NDec(.Item("FudosanKazei12B"))
            .Item("FudosanKazei13C") = NDec(.Item("FudosanKazei13A")) - NDec(.Item("FudosanKazei13B"))
            ' Rows 6, 8 and 9 get B set equal to A, so the B totals further down count those A
            ' values a second time.
            .Item("FudosanKazei6B") = NDec(.Item("FudosanKazei6A"))
            .Item("FudosanKazei8B") = NDec(.Item("FudosanKazei8A"))
            .Item("FudosanKazei9B") = NDec(.Item("FudosanKazei9A"))
            ' Row 4 is the per-column subtotal of rows 1 to 3; 4C has to come after 1C–3C are
            ' written above, or it would sum stale values.
            .Item("FudosanKazei4A") = NDec(.Item("FudosanKazei1A")) + NDec(.Item("FudosanKazei2A")) + NDec(.Item("FudosanKazei3A"))
            .Item("FudosanKazei4B") = NDec(.Item("FudosanKazei1B")) + NDec(.Item("FudosanKazei2B")) + NDec(.Item("FudosanKazei3B"))
            .Item("FudosanKazei4C") = NDec(.Item("FudosanKazei1C")) + NDec(.Item("FudosanKazei2C")) + NDec(.Item("FudosanKazei3C"))
            ' 14A sums rows 5 to 13, but 14B leaves out row 7 and 14C leaves out rows 6, 8 and 9,
            ' matching which B and C cells this method fills.
            .Item("FudosanKazei14A") = NDec(.Item("FudosanKazei5A")) + NDec(.Item("FudosanKazei6A")) + NDec(.Item("FudosanKazei7A")) + NDec(.Item("FudosanKazei8A")) +
                NDec(.Item("FudosanKazei9A")) + NDec(.Item("FudosanKazei10A")) + NDec(.Item("FudosanKazei11A")) + NDec(.Item("FudosanKazei12A")) + NDec(.Item("FudosanKazei13A"))
            .Item("FudosanKazei14B") = NDec(.Item("FudosanKazei5B")) + NDec(.Item("FudosanKazei6B")) + NDec(.Item("FudosanKazei8B")) + NDec(.Item("FudosanKazei9B")) +
                NDec(.Item("FudosanKazei10B")) + NDec(.Item("FudosanKazei11B")) + NDec(.Item("FudosanKazei12B")) + NDec(.Item("FudosanKazei13B"))
            .Item("FudosanKazei14C") = NDec(.Item("FudosanKazei5C")) + NDec(.Item("FudosanKazei7C")) + NDec(.Item("FudosanKazei10C")) + NDec(.Item("FudosanKazei11C")) +
                NDec(.Item("FudosanKazei12C")) + NDec(.Item("FudosanKazei13C"))
            ' For example, 4A = 500 and 14A = 300 give 15A = 200; a negative result is kept as it
            ' is.
            .Item("FudosanKazei15A") = NDec(.Item("FudosanKazei4A")) - NDec(.Item("FudosanKazei14A"))
        End With

        '金額長チェック 
        ds = DatasetLimitCheck(ds, "T_ShzV272FudosanKazei", 99999999999999D, -99999999999999D)

        ' The returned DataSet is the one given back by DatasetLimitCheck, with bounds of plus and
        ' minus fourteen nines.
        Return ds

    End Function

    ''' <summary>
    ''' 付表２７２ 課税売上
    ''' </summary>
    Function ShzV272KazeiUriage(userContext As UserContextData, ds As DataSet) As DataSet

        ' Only this table's presence is checked; the three source tables read below must exist and
        ' have a row, or indexing them throws.
        If ds.Tables.Contains("T_ShzV272KazeiUriage") = False Then Return ds

        Dim rowShzV272KazeiUriage As DataRow = ds.Tables("T_ShzV272KazeiUriage").Rows(0)
        Dim rowShzV272JigyoKazei As DataRow = ds.Tables("T_ShzV272JigyoKazei").Rows(0)
        Dim rowShzV272NogyoKazei As DataRow = ds.Tables("T_ShzV272NogyoKazei").Rows(0)
        Dim rowShzV272FudosanKazei As DataRow = ds.Tables("T_ShzV272FudosanKazei").Rows(0)

        With rowShzV272KazeiUriage
            ' A true Kbn flag keeps the amount already in the row; otherwise the matching figure
            ' from the source table overwrites it on every call.
            If Not NBool(.Item("KazeiUriageKingaku1Kbn")) Then
                .Item("KazeiUriageKingaku1") = NDec(rowShzV272JigyoKazei.Item("JigyoKazei1A"))
            End If
            If Not NBool(.Item("KazeiUriageKingaku2Kbn")) Then
                .Item("KazeiUriageKingaku2") = NDec(rowShzV272JigyoKazei.Item("JigyoKazei1B"))
            End If
            If Not NBool(.Item("KazeiUriageKingaku4Kbn")) Then
                .Item("KazeiUriageKingaku4") = NDec(rowShzV272NogyoKazei.Item("NogyoKazei4A"))
            End If
            If Not NBool(.Item("KazeiUriageKingaku5Kbn")) Then
                .Item("KazeiUriageKingaku5") = NDec(rowShzV272NogyoKazei.Item("NogyoKazei4B"))
            End If
            If Not NBool(.Item("KazeiUriageKingaku7Kbn")) Then
                .Item("KazeiUriageKingaku7") = NDec(rowShzV272FudosanKazei.Item("FudosanKazei4A"))
            End If
            If Not NBool(.Item("KazeiUriageKingaku8Kbn")) Then
                .Item("KazeiUriageKingaku8") = NDec(rowShzV272FudosanKazei.Item("FudosanKazei4B"))
            End If
            ' Each group's third column is its first minus its second, using either the copied or
            ' the kept amounts.
            .Item("KazeiUriageKingaku3") = NDec(.Item("KazeiUriageKingaku1")) - NDec(.Item("KazeiUriageKingaku2"))
            .Item("KazeiUriageKingaku6") = NDec(.Item("KazeiUriageKingaku4")) - NDec(.Item("KazeiUriageKingaku5"))
            .Item("KazeiUriageKingaku9") = NDec(.Item("KazeiUriageKingaku7")) - NDec(.Item("KazeiUriageKingaku8"))
            ' Amounts 10, 11, 13 and 14 are never copied from another table, so these differences
            ' use whatever the row already holds.
            .Item("KazeiUriageKingaku12") = NDec(.Item("KazeiUriageKingaku10")) - NDec(.Item("KazeiUriageKingaku11"))
            .Item("KazeiUriageKingaku15") = NDec(.Item("KazeiUriageKingaku13")) - NDec(.Item("KazeiUriageKingaku14"))
            ' Amount 16 is the sum of the five differences, so a negative group lowers the total.
            .Item("KazeiUriageKingaku16") = NDec(.Item("KazeiUriageKingaku3")) + NDec(.Item("KazeiUriageKingaku6")) + NDec(.Item("KazeiUriageKingaku9")) +
                NDec(.Item("KazeiUriageKingaku12")) + NDec(.Item("KazeiUriageKingaku15"))
            ' The tax-inclusive figure adds KazeiUriageKariuke to the total of 16.
            .Item("KazeiUriage16Zeikomi") = NDec(.Item("KazeiUriageKingaku16")) + NDec(.Item("KazeiUriageKariuke"))
            ' For example, a tax-inclusive 1,080 gives 1,080 × 100 / 108 = 1,000.
            .Item("KazeiUriageKingaku17") = Math.RoundDown(NDec(.Item("KazeiUriage16Zeikomi")) * 100D / 108D, 0)
        End With

        '金額長チェック 
        ds = DatasetLimitCheck(ds, "T_ShzV272KazeiUriage", 99999999999999D, -99999999999999D)

        Return ds

    End Function

    ''' <summary>
    ''' 付表２７２ 課税仕入
    ''' </summary>
    Function ShzV272KazeiShire(userContext As UserContextData, ds As DataSet) As DataSet

        ' As in the other methods, only this table is checked before the three source tables are
        ' indexed.
        If ds.Tables.Contains("T_ShzV272KazeiShiire") = False Then Return ds

        Dim rowShzV272KazeiShiire As DataRow = ds.Tables("T_ShzV272KazeiShiire").Rows(0)
        Dim rowShzV272JigyoKazei As DataRow = ds.Tables("T_ShzV272JigyoKazei").Rows(0)
        Dim rowShzV272NogyoKazei As DataRow = ds.Tables("T_ShzV272NogyoKazei").Rows(0)
        Dim rowShzV272FudosanKazei As DataRow = ds.Tables("T_ShzV272FudosanKazei").Rows(0)

        With rowShzV272KazeiShiire
            ' With the flag off, amount 1 is the sum of two business-table columns, 3A and 32A,
            ' not a single column.
            If Not NBool(.Item("KazeiShiireKingaku1Kbn")) Then
                .Item("KazeiShiireKingaku1") = NDec(rowShzV272JigyoKazei.Item("JigyoKazei3A")) + NDec(rowShzV272JigyoKazei.Item("JigyoKazei32A"))
            End If
            If Not NBool(.Item("KazeiShiireKingaku2Kbn")) Then
                .Item("KazeiShiireKingaku2") = NDec(rowShzV272JigyoKazei.Item("JigyoKazei3B")) + NDec(rowShzV272JigyoKazei.Item("JigyoKazei32B"))
            End If
            If Not NBool(.Item("KazeiShiireKingaku4Kbn")) Then
                .Item("KazeiShiireKingaku4") = NDec(rowShzV272NogyoKazei.Item("NogyoKazei31A"))
            End If
            If Not NBool(.Item("KazeiShiireKingaku5Kbn")) Then
                .Item("KazeiShiireKingaku5") = NDec(rowShzV272NogyoKazei.Item("NogyoKazei31B"))
            End If
            If Not NBool(.Item("KazeiShiireKingaku7Kbn")) Then
                ' These copy FudosanKazei14A and 14B, so they take the values
                ' ShzV272KazeiTorihikiF last wrote.
                .Item("KazeiShiireKingaku7") = NDec(rowShzV272FudosanKazei.Item("FudosanKazei14A"))
            End If
            If Not NBool(.Item("KazeiShiireKingaku8Kbn")) Then
                .Item("KazeiShiireKingaku8") = NDec(rowShzV272FudosanKazei.Item("FudosanKazei14B"))
            End If
            .Item("KazeiShiireKingaku3") = NDec(.Item("KazeiShiireKingaku1")) - NDec(.Item("KazeiShiireKingaku2"))
            .Item("KazeiShiireKingaku6") = NDec(.Item("KazeiShiireKingaku4")) - NDec(.Item("KazeiShiireKingaku5"))
            .Item("KazeiShiireKingaku9") = NDec(.Item("KazeiShiireKingaku7")) - NDec(.Item("KazeiShiireKingaku8"))
            ' Amounts 10, 11, 13 and 14 are used as stored, just as on the sales side.
            .Item("KazeiShiireKingaku12") = NDec(.Item("KazeiShiireKingaku10")) - NDec(.Item("KazeiShiireKingaku11"))
            .Item("KazeiShiireKingaku15") = NDec(.Item("KazeiShiireKingaku13")) - NDec(.Item("KazeiShiireKingaku14"))
            .Item("KazeiShiireKingaku16") = NDec(.Item("KazeiShiireKingaku3")) + NDec(.Item("KazeiShiireKingaku6")) + NDec(.Item("KazeiShiireKingaku9")) +
                NDec(.Item("KazeiShiireKingaku12")) + NDec(.Item("KazeiShiireKingaku15"))
            ' KazeiShiireKaribarai is added to the total, as KazeiUriageKariuke is on the sales
            ' side.
            .Item("KazeiShiire16Zeikomi") = NDec(.Item("KazeiShiireKingaku16")) + NDec(.Item("KazeiShiireKaribarai"))
            ' Unlike the sales side, this takes a 6.3/108 share of the tax-inclusive amount; for
            ' example, 10,800 × 6.3 / 108 = 630.
            .Item("KazeiShiireKingaku17") = Math.RoundDown(NDec(.Item("KazeiShiire16Zeikomi")) * 6.3D / 108D, 0)
        End With

        '金額長チェック 
        ds = DatasetLimitCheck(ds, "T_ShzV272KazeiShiire", 99999999999999D, -99999999999999D)

        ' The DataSet comes back from DatasetLimitCheck with the same bounds as the other two
        ' methods.
        Return ds

    End Function

End Class
