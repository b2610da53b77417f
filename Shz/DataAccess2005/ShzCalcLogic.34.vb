' Computes the derived amounts and percentages of the T_Shz10PerT05x03x row in place and returns
' the same DataSet. The inputs are that row's own amounts, the first T_ShzBase row and the first
' T_Shz10PerShinkokushoIppan row. Nothing runs unless the table exists and the header flag is on.
' A derived field whose companion Kbn flag is set keeps its stored value, so entered values
' survive recalculation. Steps follow dependency order: period, rates, base sums, per-rate
' amounts, totals, then bounds.
Option Strict Off
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Only row 0 of each table is read, so each named table must hold at least one row, yet only
    ''' T_Shz10PerT05x03x is checked for existence.
    ''' </summary>
    Public Function Shz10PerT05x03x(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '計算過程がない場合は計算しない
        If Not (ds.Tables.Contains("T_Shz10PerT05x03x")) Then
            Return ds
        End If

        'ヘッダテーブルの行を取得
        Dim hRow As DataRow = ds.Tables("T_ShzBase").Rows(0)
        '特例措置5-3適用チェック　未選択なら計算しない
        If Not (ShzNullReplace.NBool(hRow.Item("KeigenTokurei5_3Kbn"))) Then
            Return ds
        End If

        'ドメイン確認
        Dim row As DataRow = ds.Tables("T_Shz10PerT05x03x").Rows(0)
        Dim shinkoku As DataRow = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)
        With (row)
            '課税期間が2019年10月1日～2020年9月30日の期間外なら対象期間は空欄
            Dim isKikanGai As Boolean = (LimitCheck_ToDate(shinkoku.Item("FromKazeiKikan"), New Date(2020, 10, 1)) = New Date(2020, 10, 1)) _
              OrElse (LimitCheck_FromDate(shinkoku.Item("ToKazeiKikan"), New Date(2019, 9, 30)) = New Date(2019, 9, 30))
            If Not (ShzNullReplace.NBool(.Item("FromTaishoKikanKbn"))) Then
                .Item("FromTaishoKikan") = IIf(isKikanGai, DBNull.Value, LimitCheck_FromDate(shinkoku.Item("FromKazeiKikan"), New Date(2019, 10, 1)))
            End If
            If Not (ShzNullReplace.NBool(.Item("ToTaishoKikanKbn"))) Then
                .Item("ToTaishoKikan") = IIf(isKikanGai, DBNull.Value, LimitCheck_ToDate(shinkoku.Item("ToKazeiKikan"), New Date(2020, 9, 30)))
            End If
            If Not (ShzNullReplace.NBool(.Item("KazeiUriageRate3_1Kbn"))) Then
                ' A non-positive Kingaku1_1 gives 0 or 100, depending on whether Kingaku2_1 is
                ' positive, and this also keeps the division below off a zero denominator. A
                ' negative Kingaku2_1 gives 0. Otherwise, for example, 50 / 200 * 100 = 25 goes to
                ' RoundFrom0To100.
                If (ShzNullReplace.NDec(.Item("Kingaku1_1"), False) <= 0) Then
                    If (ShzNullReplace.NDec(.Item("Kingaku2_1"), False) <= 0) Then
                        .Item("KazeiUriageRate3_1") = 0D
                    Else
                        .Item("KazeiUriageRate3_1") = 100D
                    End If
                Else
                    If (ShzNullReplace.NDec(.Item("Kingaku2_1"), False) < 0) Then
                        .Item("KazeiUriageRate3_1") = 0D
                    Else
                        .Item("KazeiUriageRate3_1") = RoundFrom0To100((ShzNullReplace.NDec(.Item("Kingaku2_1"), False) / ShzNullReplace.NDec(.Item("Kingaku1_1"), False)) * 100D)
                    End If
                End If
            End If
            ' The same case table as the _1 column, applied to Kingaku1_2 and Kingaku2_2.
            If Not (ShzNullReplace.NBool(.Item("KazeiUriageRate3_2Kbn"))) Then
                If (ShzNullReplace.NDec(.Item("Kingaku1_2"), False) <= 0) Then
                    If (ShzNullReplace.NDec(.Item("Kingaku2_2"), False) <= 0) Then
                        .Item("KazeiUriageRate3_2") = 0D
                    Else
                        .Item("KazeiUriageRate3_2") = 100D
                    End If
                Else
                    If (ShzNullReplace.NDec(.Item("Kingaku2_2"), False) < 0) Then
                        .Item("KazeiUriageRate3_2") = 0D
                    Else
                        .Item("KazeiUriageRate3_2") = RoundFrom0To100((ShzNullReplace.NDec(.Item("Kingaku2_2"), False) / ShzNullReplace.NDec(.Item("Kingaku1_2"), False)) * 100D)
                    End If
                End If
            End If
            ' These sums must be stored before the per-rate amounts below read Kingaku6_1 and
            ' Kingaku6_2.
            .Item("Kingaku6_1") = ShzNullReplace.NDec(.Item("Kingaku4_1"), False) + ShzNullReplace.NDec(.Item("Kingaku5_1"), False)
            .Item("Kingaku6_2") = ShzNullReplace.NDec(.Item("Kingaku4_2"), False) + ShzNullReplace.NDec(.Item("Kingaku5_2"), False)
            If Not (ShzNullReplace.NBool(.Item("Kingaku7_1Kbn"))) Then
                ' The rate read here still carries its fraction, because whole-percent handling
                ' comes only after all amounts are done. Example: 10800 at rate 25 gives
                ' 10800*25/100 = 2700, then *6.24/108 = 156.
                .Item("Kingaku7_1") = Math.RoundDown(((((ShzNullReplace.NDec(.Item("Kingaku6_1"), False) * ShzNullReplace.NDec(.Item("KazeiUriageRate3_1"), False)) / 100D) * 6.24D) / 108D), 0)
            End If
            If Not (ShzNullReplace.NBool(.Item("Kingaku7_2Kbn"))) Then
                .Item("Kingaku7_2") = Math.RoundDown(((((ShzNullReplace.NDec(.Item("Kingaku6_2"), False) * ShzNullReplace.NDec(.Item("KazeiUriageRate3_2"), False)) / 100D) * 6.24D) / 108D), 0)
            End If
            .Item("Kingaku7") = ShzNullReplace.NDec(.Item("Kingaku7_1"), False) + ShzNullReplace.NDec(.Item("Kingaku7_2"), False)
            If Not (ShzNullReplace.NBool(.Item("Kingaku8_1Kbn"))) Then
                ' Uses the part outside the rate share. With 10800 and 25, (10800-2700)*7.8/110 =
                ' 574.36…, which is passed to Math.RoundDown with 0 places.
                .Item("Kingaku8_1") = Math.RoundDown((((ShzNullReplace.NDec(.Item("Kingaku6_1"), False) - ((ShzNullReplace.NDec(.Item("Kingaku6_1"), False) * ShzNullReplace.NDec(.Item("KazeiUriageRate3_1"), False)) / 100D)) * 7.8D) / 110D), 0)
            End If
            If Not (ShzNullReplace.NBool(.Item("Kingaku8_2Kbn"))) Then
                .Item("Kingaku8_2") = Math.RoundDown((((ShzNullReplace.NDec(.Item("Kingaku6_2"), False) - ((ShzNullReplace.NDec(.Item("Kingaku6_2"), False) * ShzNullReplace.NDec(.Item("KazeiUriageRate3_2"), False)) / 100D)) * 7.8D) / 110D), 0)
            End If
            .Item("Kingaku8") = ShzNullReplace.NDec(.Item("Kingaku8_1"), False) + ShzNullReplace.NDec(.Item("Kingaku8_2"), False)
            If Not (ShzNullReplace.NBool(.Item("Kingaku12_1Kbn"))) Then
                .Item("Kingaku12_1") = Math.RoundDown((ShzNullReplace.NDec(.Item("Kingaku11_1"), False) * 6.24D) / 108D, 0)
            End If
            If Not (ShzNullReplace.NBool(.Item("Kingaku12_2Kbn"))) Then
                .Item("Kingaku12_2") = Math.RoundDown((ShzNullReplace.NDec(.Item("Kingaku11_2"), False) * 7.8D) / 110D, 0)
            End If
            If Not (ShzNullReplace.NBool(.Item("Kingaku14_2Kbn"))) Then
                .Item("Kingaku14_2") = Math.RoundDown((ShzNullReplace.NDec(.Item("Kingaku13_2"), False) * 7.8D) / 100D, 0)
            End If
            ' Kingaku9, 10, 11, 13, 15 and 16 are only read in this method, never computed, so
            ' their values must come from the caller.
            .Item("Kingaku17") = ShzNullReplace.NDec(.Item("Kingaku12_1"), False) + ShzNullReplace.NDec(.Item("Kingaku15_1"), False) + ShzNullReplace.NDec(.Item("Kingaku16_1"), False)
            .Item("Kingaku18") = ShzNullReplace.NDec(.Item("Kingaku12_2"), False) + ShzNullReplace.NDec(.Item("Kingaku14_2"), False) + ShzNullReplace.NDec(.Item("Kingaku15_2"), False) + ShzNullReplace.NDec(.Item("Kingaku16_2"), False)
            ' The grand totals read Kingaku7, 8, 17 and 18, so they must stay after those sums.
            .Item("Kingaku19") = ShzNullReplace.NDec(.Item("Kingaku7"), False) + ShzNullReplace.NDec(.Item("Kingaku9"), False) + ShzNullReplace.NDec(.Item("Kingaku17"), False)
            .Item("Kingaku20") = ShzNullReplace.NDec(.Item("Kingaku8"), False) + ShzNullReplace.NDec(.Item("Kingaku10"), False) + ShzNullReplace.NDec(.Item("Kingaku18"), False)
        End With
        ' The returned DataSet replaces ds, and the ±99999999999999 bounds cover the whole table
        ' before the percentages get their own handling.
        ds = DatasetLimitCheck(ds, "T_Shz10PerT05x03x", 99999999999999D, -99999999999999D)
        'パーセント項目取り扱い
        With (ds.Tables("T_Shz10PerT05x03x").Rows(0))
            ' Only now are the rates passed to Math.RoundDown with 0 places and bounded to ±999;
            ' all the amounts above used the unrounded values.
            .Item("KazeiUriageRate3_1") = Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageRate3_1"), False), 0)
            .Item("KazeiUriageRate3_2") = Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageRate3_2"), False), 0)
            .Item("KazeiUriageRate3_1") = LimitCheck(.Item("KazeiUriageRate3_1"), 999D, -999D)
            .Item("KazeiUriageRate3_2") = LimitCheck(.Item("KazeiUriageRate3_2"), 999D, -999D)
        End With

        Return ds

    End Function

End Class
