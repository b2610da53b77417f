' Fills in two summary rows of a DataSet from detail rows, one for sales amounts and one for
' purchase amounts. Each function reads the first row of its own target table and the first rows
' of three shared source tables, T_Shz8perJigyoKazei, T_Shz8perNogyoKazei and
' T_Shz8perFudosanKazei. It copies source amounts into the target unless that field's Kbn flag is
' set, then derives differences, a B/C split, column totals and amounts taken out of tax-inclusive
' figures. The target table is then passed through DatasetLimitCheck. The two functions only read
' the source tables and write nothing but their own target row, so they can run in either order.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' 課税売上げ（８％適用分）に関する事項への値のコピー
    ''' （消費税申告書（第二表））
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクスト</param>
    ''' <param name="ds">計算対象のデータセット</param>
    ''' <returns>計算結果が入ったデータセット</returns>
    ''' <remarks>
    ''' <para>作成情報：2019/08/07</para>
    ''' <para>改訂情報：</para>
    ''' </remarks>
    Public Function Shz8PerKazeiUriage(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet


        ' Without the target table the DataSet is returned untouched. Only the target table is
        ' checked, so the three source tables must exist and hold at least one row, or the Rows(0)
        ' lookups below fail.
        If Not ds.Tables.Contains("T_Shz8perKazeiUriage") Then
            Return ds
        End If

        Dim drUriage As DataRow
        Dim drJigyou As DataRow
        Dim drNogyou As DataRow
        Dim drFudousan As DataRow

        With ds
            ' Only row 0 of each table is used; any further rows are ignored.
            drUriage = .Tables("T_Shz8perKazeiUriage").Rows(0)
            drJigyou = .Tables("T_Shz8perJigyoKazei").Rows(0)
            drNogyou = .Tables("T_Shz8perNogyoKazei").Rows(0)
            drFudousan = .Tables("T_Shz8perFudosanKazei").Rows(0)
        End With

        '課税標準額に対する消費税額の計算
        'KazeiUriageKingaku13=3+6+9+12
        'KazeiUriageKingaku13B=3B+6B+9B+12B
        'KazeiUriageKingaku13C=3C+6C+9C+12C
        'KazeiUriageKingaku16=14+15

        With drUriage
            ' A set Kbn flag keeps the amount already in the row, which lets a hand-entered value
            ' win. When the flag is not set, the field is overwritten with the business amount
            ' plus the agriculture amount for the same column letter (A, B, D or E).
            If Not NBool(.Item("KazeiUriageKingaku1Kbn")) Then
                .Item("KazeiUriageKingaku1") = CDec(NDec(drJigyou("JigyoKazei1A"), False)) + CDec(NDec(drNogyou("NogyoKazei4A"), False)) '（農業・農産物加工）
            End If
            If Not NBool(.Item("KazeiUriageKingaku2Kbn")) Then
                .Item("KazeiUriageKingaku2") = CDec(NDec(drJigyou("JigyoKazei1B"), False)) + CDec(NDec(drNogyou("NogyoKazei4B"), False)) '（農業・農産物加工）
            End If
            If Not NBool(.Item("KazeiUriageKingaku3BKbn")) Then
                .Item("KazeiUriageKingaku3B") = CDec(NDec(drJigyou("JigyoKazei1D"), False)) + CDec(NDec(drNogyou("NogyoKazei4D"), False)) '（農業・農産物加工）
            End If
            If Not NBool(.Item("KazeiUriageKingaku3CKbn")) Then
                .Item("KazeiUriageKingaku3C") = CDec(NDec(drJigyou("JigyoKazei1E"), False)) + CDec(NDec(drNogyou("NogyoKazei4E"), False)) '（農業・農産物加工）
            End If
            If Not NBool(.Item("KazeiUriageKingaku4Kbn")) Then
                ' Fields 4, 5, 6B and 6C come from the single FudosanKazei row alone, using the
                ' 4A/4B/4D/4E columns, under the same flag rule.
                .Item("KazeiUriageKingaku4") = NDec(drFudousan("FudosanKazei4A"), False)
            End If
            If Not NBool(.Item("KazeiUriageKingaku5Kbn")) Then
                .Item("KazeiUriageKingaku5") = NDec(drFudousan("FudosanKazei4B"), False)
            End If
            If Not NBool(.Item("KazeiUriageKingaku6BKbn")) Then
                .Item("KazeiUriageKingaku6B") = NDec(drFudousan("FudosanKazei4D"), False)
            End If
            If Not NBool(.Item("KazeiUriageKingaku6CKbn")) Then
                .Item("KazeiUriageKingaku6C") = NDec(drFudousan("FudosanKazei4E"), False)
            End If
            ' 自動入力項目に値設定
            .Item("KazeiUriageKingaku3") = NDec(.Item("KazeiUriageKingaku1"), False) - NDec(.Item("KazeiUriageKingaku2"), False)
            ' 自動入力項目に値設定
            .Item("KazeiUriageKingaku6") = NDec(.Item("KazeiUriageKingaku4"), False) - NDec(.Item("KazeiUriageKingaku5"), False)
            ' Fields 7, 8, 10 and 11 are never filled here, so 9 and 12 depend only on what the
            ' row already holds.
            .Item("KazeiUriageKingaku9") = NDec(.Item("KazeiUriageKingaku7"), False) - NDec(.Item("KazeiUriageKingaku8"), False)
            ' 自動入力項目に値設定
            .Item("KazeiUriageKingaku12") = NDec(.Item("KazeiUriageKingaku10"), False) - NDec(.Item("KazeiUriageKingaku11"), False)
            '証拠番号206  2019/08/09      start
            If NStr(.Item("KazeiUriageZeiTekiyoKbn"), False) = "1" Then
                ' With ZeiTekiyoKbn "1", column C is taken as given and B is the remainder, e.g. 9
                ' = 1000 and 9C = 300 gives 9B = 700. Otherwise B is kept and C becomes the
                ' remainder. The totals 9 and 12 must already be computed at this point, and the
                ' split must come before the 13B/13C sums that read it.
                .Item("KazeiUriageKingaku9B") = NDec(.Item("KazeiUriageKingaku9"), False) - NDec(.Item("KazeiUriageKingaku9C"), False)
                .Item("KazeiUriageKingaku12B") = NDec(.Item("KazeiUriageKingaku12"), False) - NDec(.Item("KazeiUriageKingaku12C"), False)
            Else
                ' Here column B is kept as entered and column C absorbs the difference, so B + C
                ' still equals the total.
                .Item("KazeiUriageKingaku9C") = NDec(.Item("KazeiUriageKingaku9"), False) - NDec(.Item("KazeiUriageKingaku9B"), False)
                .Item("KazeiUriageKingaku12C") = NDec(.Item("KazeiUriageKingaku12"), False) - NDec(.Item("KazeiUriageKingaku12B"), False)
            End If
            '証拠番号206  2019/08/09      end
            ' 自動入力項目に値設定
            .Item("KazeiUriageKingaku13") = NDec(.Item("KazeiUriageKingaku3"), False) + NDec(.Item("KazeiUriageKingaku6"), False) + NDec(.Item("KazeiUriageKingaku9"), False) + NDec(.Item("KazeiUriageKingaku12"), False)
            ' 自動入力項目に値設定
            .Item("KazeiUriageKingaku13B") = NDec(.Item("KazeiUriageKingaku3B"), False) + NDec(.Item("KazeiUriageKingaku6B"), False) + NDec(.Item("KazeiUriageKingaku9B"), False) + NDec(.Item("KazeiUriageKingaku12B"), False)
            ' 自動入力項目に値設定
            .Item("KazeiUriageKingaku13C") = NDec(.Item("KazeiUriageKingaku3C"), False) + NDec(.Item("KazeiUriageKingaku6C"), False) + NDec(.Item("KazeiUriageKingaku9C"), False) + NDec(.Item("KazeiUriageKingaku12C"), False)
            ' 自動入力項目に値設定
            .Item("KazeiUriageZeikomi14") = NDec(.Item("KazeiUriageKingaku13B"), False) + NDec(.Item("KazeiUriageKariuke14"), False)
            ' 自動入力項目に値設定
            .Item("KazeiUriageKingaku14") = Math.RoundDown(NDec(.Item("KazeiUriageZeikomi14"), False) * 100 / 105, 0)
            ' 自動入力項目に値設定
            .Item("KazeiUriageZeikomi15") = NDec(.Item("KazeiUriageKingaku13C"), False) + NDec(.Item("KazeiUriageKariuke15"), False)
            ' 自動入力項目に値設定
            .Item("KazeiUriageKingaku15") = Math.RoundDown(NDec(.Item("KazeiUriageZeikomi15"), False) * 100 / 108, 0)
            ' 自動入力項目に値設定
            .Item("KazeiUriageKingaku16") = NDec(.Item("KazeiUriageKingaku14"), False) + NDec(.Item("KazeiUriageKingaku15"), False)
        End With

        ' Every amount in the target table is held to 14 digits either way. The DataSet returned
        ' by the check replaces ds, and that object is what the caller gets back.
        ds = DatasetLimitCheck(ds, "T_Shz8perKazeiUriage", 99999999999999D, -99999999999999D)

        Return ds

    End Function


    ''' <summary>
    ''' 課税仕入れ-引取りに係る金額等に関する事項への値のコピー
    ''' （消費税申告書（第二表））
    ''' </summary>
    ''' <param name="userContext">ユーザコンテクスト</param>
    ''' <param name="ds">計算対象のデータセット</param>
    ''' <returns>計算結果が入ったデータセット</returns>
    ''' <remarks>
    ''' <para>作成情報：2019/08/07</para>
    ''' <para>改訂情報：</para>
    ''' </remarks>
    Public Function Shz8PerKazeiShire(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

        ' The same guard as the sales function applies. The missing-table case returns ds
        ' unchanged, and the three source tables are still assumed to be present.
        If Not ds.Tables.Contains("T_Shz8perKazeiShiire") Then
            Return ds
        End If

        Dim drShiire As DataRow
        Dim drJigyou As DataRow
        Dim drNogyou As DataRow
        Dim drFudousan As DataRow

        With ds
            drShiire = .Tables("T_Shz8perKazeiShiire").Rows(0)
            drJigyou = .Tables("T_Shz8perJigyoKazei").Rows(0)
            drNogyou = .Tables("T_Shz8perNogyoKazei").Rows(0)
            drFudousan = .Tables("T_Shz8perFudosanKazei").Rows(0)
        End With

        'KazeiShiireKingaku13=3+6+9+12
        'KazeiShiireKingaku13B=3B+6B+9B+12B
        'KazeiShiireKingaku13C=3C+6C+9C+12C
        'KazeiShiireZeikomi14=13B+14
        'KazeiShiireZeikomi15=13C+15
        'KazeiShiireKingaku16=14+15

        With drShiire
            ' Purchase field 1 sums three sources: JigyoKazei3 and JigyoKazei32 from the business
            ' row and NogyoKazei31 from the agriculture row, for the matching column letter. The
            ' same pattern repeats for 2, 3B and 3C. A set Kbn flag keeps the existing value.
            If Not NBool(.Item("KazeiShiireKingaku1Kbn")) Then
                .Item("KazeiShiireKingaku1") = CDec(NDec(drJigyou("JigyoKazei3A"), False)) + CDec(NDec(drJigyou("JigyoKazei32A"), False)) + CDec(NDec(drNogyou("NogyoKazei31A"), False)) '（農業・農産物加工）
            End If
            If Not NBool(.Item("KazeiShiireKingaku2Kbn")) Then
                .Item("KazeiShiireKingaku2") = CDec(NDec(drJigyou("JigyoKazei3B"), False)) + CDec(NDec(drJigyou("JigyoKazei32B"), False)) + CDec(NDec(drNogyou("NogyoKazei31B"), False)) '（農業・農産物加工）
            End If
            If Not NBool(.Item("KazeiShiireKingaku3BKbn")) Then
                .Item("KazeiShiireKingaku3B") = CDec(NDec(drJigyou("JigyoKazei3D"), False)) + CDec(NDec(drJigyou("JigyoKazei32D"), False)) + CDec(NDec(drNogyou("NogyoKazei31D"), False)) '（農業・農産物加工）
            End If
            If Not NBool(.Item("KazeiShiireKingaku3CKbn")) Then
                .Item("KazeiShiireKingaku3C") = CDec(NDec(drJigyou("JigyoKazei3E"), False)) + CDec(NDec(drJigyou("JigyoKazei32E"), False)) + CDec(NDec(drNogyou("NogyoKazei31E"), False)) '（農業・農産物加工）
            End If
            If Not NBool(.Item("KazeiShiireKingaku4Kbn")) Then
                ' The property figures come from the FudosanKazei 14A/14B/14D/14E columns, unlike
                ' the 4x columns used for sales.
                .Item("KazeiShiireKingaku4") = NDec(drFudousan("FudosanKazei14A"), False)
            End If
            If Not NBool(.Item("KazeiShiireKingaku5Kbn")) Then
                .Item("KazeiShiireKingaku5") = NDec(drFudousan("FudosanKazei14B"), False)
            End If
            If Not NBool(.Item("KazeiShiireKingaku6BKbn")) Then
                .Item("KazeiShiireKingaku6B") = NDec(drFudousan("FudosanKazei14D"), False)
            End If
            If Not NBool(.Item("KazeiShiireKingaku6CKbn")) Then
                .Item("KazeiShiireKingaku6C") = NDec(drFudousan("FudosanKazei14E"), False)
            End If
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku3") = NDec(.Item("KazeiShiireKingaku1"), False) - NDec(.Item("KazeiShiireKingaku2"), False)
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku6") = NDec(.Item("KazeiShiireKingaku4"), False) - NDec(.Item("KazeiShiireKingaku5"), False)
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku9") = NDec(.Item("KazeiShiireKingaku7"), False) - NDec(.Item("KazeiShiireKingaku8"), False)
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku12") = NDec(.Item("KazeiShiireKingaku10"), False) - NDec(.Item("KazeiShiireKingaku11"), False)
            ' 自動入力項目に値設定
            If NStr(.Item("KazeiShiireZeiTekiyoKbn"), False) = "1" Then
                ' The B/C split follows the same rule as for sales. For example, with ZeiTekiyoKbn
                ' "1", 12 = 500 and 12C = 200 give 12B = 300; any other value keeps B and derives
                ' C.
                .Item("KazeiShiireKingaku9B") = NDec(.Item("KazeiShiireKingaku9"), False) - NDec(.Item("KazeiShiireKingaku9C"), False)
                .Item("KazeiShiireKingaku12B") = NDec(.Item("KazeiShiireKingaku12"), False) - NDec(.Item("KazeiShiireKingaku12C"), False)
            Else
                ' In this branch column B stays as entered and column C becomes the total minus B.
                .Item("KazeiShiireKingaku9C") = NDec(.Item("KazeiShiireKingaku9"), False) - NDec(.Item("KazeiShiireKingaku9B"), False)
                .Item("KazeiShiireKingaku12C") = NDec(.Item("KazeiShiireKingaku12"), False) - NDec(.Item("KazeiShiireKingaku12B"), False)
            End If
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku13") = NDec(.Item("KazeiShiireKingaku3"), False) + NDec(.Item("KazeiShiireKingaku6"), False) + NDec(.Item("KazeiShiireKingaku9"), False) + NDec(.Item("KazeiShiireKingaku12"), False)
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku13B") = NDec(.Item("KazeiShiireKingaku3B"), False) + NDec(.Item("KazeiShiireKingaku6B"), False) + NDec(.Item("KazeiShiireKingaku9B"), False) + NDec(.Item("KazeiShiireKingaku12B"), False)
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku13C") = NDec(.Item("KazeiShiireKingaku3C"), False) + NDec(.Item("KazeiShiireKingaku6C"), False) + NDec(.Item("KazeiShiireKingaku9C"), False) + NDec(.Item("KazeiShiireKingaku12C"), False)
            ' 自動入力項目に値設定
            .Item("KazeiShiireZeikomi14") = NDec(.Item("KazeiShiireKingaku13B"), False) + NDec(.Item("KazeiShiireKaribarai14"), False)
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku14") = Math.RoundDown(NDec(.Item("KazeiShiireZeikomi14"), False) * 4 / 105, 0)
            ' 自動入力項目に値設定
            .Item("KazeiShiireZeikomi15") = NDec(.Item("KazeiShiireKingaku13C"), False) + NDec(.Item("KazeiShiireKaribarai15"), False)
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku15") = Math.RoundDown(NDec(.Item("KazeiShiireZeikomi15"), False) * 6.3D / 108, 0)
            ' 自動入力項目に値設定
            .Item("KazeiShiireKingaku16") = NDec(.Item("KazeiShiireKingaku14"), False) + NDec(.Item("KazeiShiireKingaku15"), False)
        End With

        ' The purchase table is bounded to the same ±99,999,999,999,999 range as the sales table
        ' before the DataSet is returned.
        ds = DatasetLimitCheck(ds, "T_Shz8perKazeiShiire", 99999999999999D, -99999999999999D)

        Return ds

    End Function

End Class
