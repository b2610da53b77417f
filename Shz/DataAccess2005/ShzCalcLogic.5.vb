' Fills the calculated cells of two consumption-tax tables held in a DataSet, writing results into
' the same DataRows it reads. KanpushinkokuMeisaiHojin totals fixed row groups of
' T_ShzKanpuShiireKingaku and then hands the table to KanpushinkokuMeisai for the per-row
' difference. Fuhyo2 works on the first row of T_ShzFhyo2Ippan: it derives lines ① to ⑫ and the
' sales ratio, then calls Fuhyo2Sub1 or Fuhyo2Sub2 by fiscal-year start date for lines ⑬ to ㉑.
' Each public entry point ends by clamping amounts through DatasetLimitCheck, so callers should
' use the returned DataSet.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' 還付対象仕入金額[K]計算処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    Public Function KanpushinkokuMeisaiHojin(ByVal userContext As UserContextData _
                                     , ByVal ds As DataSet) As DataSet
        ' Row positions are fixed: rows 0–3 and 5–7 are inputs, and rows 4 and 8 hold their
        ' totals. A non-empty table must therefore have at least nine rows, or the indexing below
        ' throws.
        Dim dt As DataTable
        dt = ds.Tables("T_ShzKanpuShiireKingaku")
        If dt.Rows.Count > 0 Then
            '還付対象計1〜4　の計算
            dt.Rows(4).Item("Kessangaku") = 0
            ' Both totals are reset to zero before summing. Without this, a rerun would add the
            ' old total into the new one.
            dt.Rows(4).Item("KazeiShiireIgai") = 0
            For i As Integer = 0 To 3

                ' Null cells are read through ShzNullReplace.NDec before adding. For example,
                ' Kessangaku values 100, null, 50 and 30 in rows 0–3 give 180 in row 4, assuming
                ' NDec reads null as zero.
                dt.Rows(4).Item("Kessangaku") = ShzNullReplace.NDec(dt.Rows(4).Item("Kessangaku"), False) + ShzNullReplace.NDec(dt.Rows(i).Item("Kessangaku"), False)
                dt.Rows(4).Item("KazeiShiireIgai") = ShzNullReplace.NDec(dt.Rows(4).Item("KazeiShiireIgai"), False) + ShzNullReplace.NDec(dt.Rows(i).Item("KazeiShiireIgai"), False)

            Next

            '還付対象計5〜7　の計算
            dt.Rows(8).Item("Kessangaku") = 0
            dt.Rows(8).Item("KazeiShiireIgai") = 0
            For i As Integer = 5 To 7

                ' Same running sum for rows 5–7 into row 8. Row 4 is not included, so the two
                ' subtotals stay separate.
                dt.Rows(8).Item("Kessangaku") = ShzNullReplace.NDec(dt.Rows(8).Item("Kessangaku"), False) + ShzNullReplace.NDec(dt.Rows(i).Item("Kessangaku"), False)
                dt.Rows(8).Item("KazeiShiireIgai") = ShzNullReplace.NDec(dt.Rows(8).Item("KazeiShiireIgai"), False) + ShzNullReplace.NDec(dt.Rows(i).Item("KazeiShiireIgai"), False)

            Next

            '課税仕入高の計算
            dt = KanpushinkokuMeisai(userContext, dt, 1)
        End If

        '-99,999,999,999,999 <= X <= +99,999,999,999,999
        ds = DatasetLimitCheck(ds, "T_ShzKanpuShiireKingaku", 99999999999999D, -99999999999999D)

        ' When the table has no rows, no totals or differences are computed, but the limit check
        ' above still runs on the table.
        Return ds
    End Function

    ''' <summary>
    ''' 還付対象仕入金額　計算処理
    ''' </summary>
    Public Function KanpushinkokuMeisai(ByVal userContext As UserContextData _
    , ByVal ds As DataTable _
    , ByVal hkKbn As Integer) As DataTable

        '還付計算
        Dim maxRow As Integer = 0
        ' Any hkKbn other than 0 selects the shorter range. KanpushinkokuMeisaiHojin passes 1, so
        ' rows 0–8 are processed.
        If hkKbn = 0 Then
            '0(個人)の場合、　０行目〜10行目まで
            maxRow = 10
        Else
            '0以外(法人)の場合、　0行目〜8行目まで
            maxRow = 8
        End If

        ' The upper bound is inclusive, so hkKbn 0 needs at least 11 rows and any other value
        ' needs at least 9.
        For i As Integer = 0 To maxRow
            ' The per-row difference is written for the total rows too. Since rows 4 and 8 were
            ' summed first, their result equals the sum of their group's differences. Example:
            ' Kessangaku 500 and KazeiShiireIgai 120 give 380.
            ds.Rows(i).Item("KazeiShiiredaka") = ShzNullReplace.NDec(ds.Rows(i).Item("Kessangaku"), False) - ShzNullReplace.NDec(ds.Rows(i).Item("KazeiShiireIgai"), False)
        Next

        Return ds
    End Function

    ''' <summary>
    ''' 付表２・一般用(2)計算
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    Public Function Fuhyo2(ByVal userContext As UserContextData _
                           , ByVal ds As DataSet) As DataSet
        Dim drF2 As DataRow
        Dim drKazeiUriage As DataRow
        Dim drKazeiShiire As DataRow
        Dim drKomonsaki As DataRow

        ' Each source table must contain at least one row. Only row 0 of each is read or written.
        drF2 = ds.Tables("T_ShzFhyo2Ippan").Rows(0)
        drKazeiUriage = ds.Tables("T_ShzKazeiUriage").Rows(0)
        drKazeiShiire = ds.Tables("T_ShzKazeiShiire").Rows(0)
        drKomonsaki = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        With drF2

            '【一般・簡易共通】
            If ShzNullReplace.NBool(drKomonsaki.Item("HojinKojinKbn")) Then

                ' ①国内売上分の合計額
                If Not ShzNullReplace.NBool(.Item("Fhyo2Kingaku1Kbn")) _
                    Then
                    ' The Fhyo2Kingaku1Kbn flag protects the field: when it reads true, the stored
                    ' ① is kept rather than overwritten.
                    .Item("Fhyo2Kingaku1") = ShzNullReplace.NDec(drKazeiUriage.Item("KazeiUriageKingaku17"), False)
                End If

                ' ⑧課税仕入れにかかる支払対価の額の合計額
                If Not ShzNullReplace.NBool(.Item("Fhyo2Kingaku8Kbn")) _
                    Then
                    ' ⑧ is the purchase total plus the KazeiShiireKaribarai amount, both read from
                    ' row 0 of T_ShzKazeiShiire.
                    .Item("Fhyo2Kingaku8") = ShzNullReplace.NDec(drKazeiShiire.Item("KazeiShiireKingaku16"), False) + ShzNullReplace.NDec(drKazeiShiire.Item("KazeiShiireKaribarai"), False)
                End If

            End If


            '④課税売上げにかかる税額の合計額 = ①国内売上分の合計額 ＋  ②  ＋  ③
            .Item("Fhyo2Kingaku4") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku1"), False) + _
                                     ShzNullReplace.NDec(.Item("Fhyo2Kingaku2"), False) + _
                                     ShzNullReplace.NDec(.Item("Fhyo2Kingaku3"), False)

            '④がマイナスの場合は０とする
            If ShzNullReplace.NDec(.Item("Fhyo2Kingaku4"), False) < 0 Then
                ' The zero floor on ④ also carries into ⑤ and the sales-ratio numerator below.
                .Item("Fhyo2Kingaku4") = 0
            End If

            ' ⑤控除過大調整税額
            .Item("Fhyo2Kingaku5") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku4"), False)

            ' ⑦課税標準額に対する消費税額の合計額（税率の異なるごとの合計) 
            .Item("Fhyo2Kingaku7") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku5"), False) + _
                                     ShzNullReplace.NDec(.Item("Fhyo2Kingaku6"), False)

            '⑦がマイナスの場合は、０として自動計算する。
            If ShzNullReplace.NDec(.Item("Fhyo2Kingaku7"), False) < 0 Then
                ' ⑦ is ⑤ plus ⑥. A negative ⑥ can make ⑦ smaller than ④, which pushes the ratio
                ' above 100; the cap further down handles that case.
                .Item("Fhyo2Kingaku7") = 0
            End If

            '課税売上割合　に自動計算する
            If Not ShzNullReplace.NBool(.Item("KazeiUriageRateKbn")) Then
                '(課税標準額に対する消費税額の合計額(7ラインの)が０の場合)
                If ShzNullReplace.NDec(.Item("Fhyo2Kingaku7"), False) = 0 Then
                    ' A zero ⑦ takes this branch, which avoids division by zero. The next check
                    ' then raises the result to 100 when ④ is non-zero.
                    .Item("KazeiUriageRate") = 0
                Else
                    ' Worked example: ④ = 800 and ⑦ = 1,000 give 80. The value keeps full decimal
                    ' precision here and is truncated to two places only after the Sub call.
                    .Item("KazeiUriageRate") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku4"), False) / ShzNullReplace.NDec(.Item("Fhyo2Kingaku7"), False) * 100
                End If
                '【追加】④が0以外、⑦が0、の場合 
                If (Not ShzNullReplace.NDec(.Item("Fhyo2Kingaku4"), False) = 0 And _
                    ShzNullReplace.NDec(.Item("Fhyo2Kingaku7"), False) = 0) Then
                    ' Because ④ has already been floored at zero, a non-zero ④ here is positive,
                    ' and the ratio is forced to 100.
                    .Item("KazeiUriageRate") = 100
                End If

                '課税売上割合がマイナスの場合は０とする
                If ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) < 0 Then
                    .Item("KazeiUriageRate") = 0
                End If

                '課税売上割合が100を超える場合は100とする
                If ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) > 100 Then

                    .Item("KazeiUriageRate") = 100
                End If

            End If

            ' When Fhyo2Kingaku9Kbn reads true, the stored ⑨ is kept.
            If Not ShzNullReplace.NBool(.Item("Fhyo2Kingaku9Kbn")) _
                Then
                ' ⑨返還等対価に係る税額

                .Item("Fhyo2Kingaku9") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku8"), False) * 4 / _
                                                        105, 0)
                '小数点以下切り捨て
            End If

            ' ⑫還付税額の計算の基礎となる消費税額
            .Item("Fhyo2Kingaku12") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku9"), False) + _
                                      ShzNullReplace.NDec(.Item("Fhyo2Kingaku10"), False) + _
                                      ShzNullReplace.NDec(.Item("Fhyo2Kingaku11"), False)


            'H24年4月1日より取引(内容が異なる)
            If userContext.Komonsaki.FromJigyoNendo.Date < Date.Parse("2012/04/01") Then
                Call Fuhyo2Sub1(userContext, ds)
            Else
                Call Fuhyo2Sub2(userContext, ds)
            End If

            ' 課税売上割合の小数点第3位以下切り捨て
            .Item("KazeiUriageRate") = Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageRate"), False), 2)

        End With

        '-99,999,999,999,999 <= X <= +99,999,999,999,999
        ds = DatasetLimitCheck(ds, "T_ShzFhyo2Ippan", 99999999999999D, -99999999999999D)

        '課税売上割合  -999.99～999.99
        With ds.Tables("T_ShzFhyo2Ippan").Rows(0)
            ' This is applied after the dataset-wide check, so KazeiUriageRate ends up bounded by
            ' the narrower ±999.99 range passed here.
            .Item("KazeiUriageRate") = LimitCheck(ShzNullReplace.NDec(.Item("KazeiUriageRate"), False),
                                                  999.99D, -999.99D)
        End With

        Return ds

    End Function

    ''' <summary>
    ''' 付表２・一般用(2)計算　サブ
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    Public Function Fuhyo2Sub1(ByVal userContext As UserContextData _
                               , ByVal ds As DataSet) As DataSet
        Dim drF2 As DataRow
        Dim drKomonsaki As DataRow

        drF2 = ds.Tables("T_ShzFhyo2Ippan").Rows(0)
        drKomonsaki = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        ' ⑬ is filled only when the ratio is at least 95. Otherwise it is cleared to DBNull, so
        ' the later sums read it through NDec.
        With drF2
            ' (13)　控除不足還付税額

            '課税売上割合が９５％以上の場合に入力可
            If ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) >= 95 Then
                .Item("Fhyo2Kingaku13") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku12"), False)

            Else
                .Item("Fhyo2Kingaku13") = DBNull.Value
            End If

            ' (16)　課税標準額に対応する消費税額×控除対象仕入れ税額／課税標準額に対する消費税額

            '仕入控除按分区分による計算
            If ShzNullReplace.NBool(drKomonsaki.Item("ShirekojoAnbunKbn")) Then
                '１．課税売上割合に準ずる割合が１００％ではない
                If Not ShzNullReplace.NDec(drKomonsaki.Item("JunzuruWariai"), False) = 0 Then
                    ' ----(16)　課税標準額に対応する消費税額×控除対象仕入れ税額／課税標準額に対する消費税額
                    .Item("Fhyo2Kingaku16") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku14"), False) + _
                                              ShzNullReplace.NDec(.Item("Fhyo2Kingaku15"), False) * ShzNullReplace.NDec(drKomonsaki.Item("JunzuruWariai"), False) / _
                                              100, 0)
                    '小数点以下切り捨て
                    .Item("Fhyo2Kingaku17") = DBNull.Value
                Else
                    ' ----(16)　課税標準額に対応する消費税額×控除対象仕入れ税額／課税標準額に対する消費税額
                    .Item("Fhyo2Kingaku16") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku14"), False) + _
                                              ShzNullReplace.NDec(.Item("Fhyo2Kingaku15"), False) * ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) / _
                                              100, 0)
                    '小数点以下切り捨て
                    .Item("Fhyo2Kingaku17") = DBNull.Value
                End If
            Else
                .Item("Fhyo2Kingaku14") = DBNull.Value
                .Item("Fhyo2Kingaku15") = DBNull.Value
                .Item("Fhyo2Kingaku16") = DBNull.Value

                ' Example: ⑫ = 50,000 at a ratio of 72.5 gives 36,250.
                .Item("Fhyo2Kingaku17") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku12"), False) * ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) / _
                                 100, 0)
                '小数点以下切り捨て
            End If

            ' At a ratio of 95 or more, this clears ⑭–⑰ whatever the branch above produced. ⑬ is
            ' then the amount carried into ⑳.
            If ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) >= 95 Then
                .Item("Fhyo2Kingaku14") = DBNull.Value
                .Item("Fhyo2Kingaku15") = DBNull.Value
                .Item("Fhyo2Kingaku16") = DBNull.Value
                .Item("Fhyo2Kingaku17") = DBNull.Value
            End If
            ' (20)　控除不足還付税額の計 
            If Not ShzNullReplace.NBool(.Item("Fhyo2Kingaku20Kbn")) _
                Then
                '課税売上割合が９５％以上の場合 
                ' 「（13)+(18)+(19)」 
                If ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) >= 95 Then
                    .Item("Fhyo2Kingaku20") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku13"), False) + _
                                              ShzNullReplace.NDec(.Item("Fhyo2Kingaku18"), False) + _
                                              ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"), False)

                    '課税売上割合が９５％未満の場合 
                Else
                    ' Below 95, the same ShirekojoAnbunKbn flag that filled ⑯ or ⑰ picks which of
                    ' them enters ⑳, so the addend matches the field left non-null.
                    If ShzNullReplace.NBool(drKomonsaki.Item("ShirekojoAnbunKbn")) Then
                        'ａ　「（16)+(18)+(19)」 
                        .Item("Fhyo2Kingaku20") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku16"), False) + _
                                                  ShzNullReplace.NDec(.Item("Fhyo2Kingaku18"), False) + _
                                                  ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"), False)
                    Else
                        'ｂ　「（17)+(18)+(19)」
                        .Item("Fhyo2Kingaku20") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku17"), False) + _
                                                  ShzNullReplace.NDec(.Item("Fhyo2Kingaku18"), False) + _
                                                  ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"), False)
                    End If
                End If
            End If

            '控除過大調整　マイナスの場合は符号を反転して設定
            If Not ShzNullReplace.NBool(.Item("Fhyo2Kingaku21Kbn")) _
                Then
                ' ㉑ is cleared first so that a positive ⑳ leaves it empty. A negative ⑳ moves here
                ' with its sign flipped: for example, −5,000 becomes ㉑ = 5,000 and ⑳ becomes
                ' DBNull. This also applies to a stored ⑳ kept by its own flag.
                .Item("Fhyo2Kingaku21") = DBNull.Value
                If ShzNullReplace.NDec(.Item("Fhyo2Kingaku20"), False) < 0 Then
                    .Item("Fhyo2Kingaku21") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku20"), False) * -1
                    .Item("Fhyo2Kingaku20") = DBNull.Value
                End If
            Else
                ' When ㉑ is protected by its flag, a ⑳ that is not protected is cleared, so only
                ' one of the two carries a value.
                If Not ShzNullReplace.NBool(.Item("Fhyo2Kingaku20Kbn")) Then
                    .Item("Fhyo2Kingaku20") = DBNull.Value
                End If
            End If

        End With

        Return ds

    End Function

    ''' <summary>
    ''' 付表２・一般用(2)計算　サブ
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <returns></returns>
    Public Function Fuhyo2Sub2(ByVal userContext As UserContextData _
                               , ByVal ds As DataSet) As DataSet
        Dim drF2 As DataRow
        Dim drKomonsaki As DataRow

        drF2 = ds.Tables("T_ShzFhyo2Ippan").Rows(0)
        drKomonsaki = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        Dim sdc As New ShzDacCommon
        ' The flag is computed once, before any field in this method changes, and it is used in
        ' every 95 test below. When it is true, the ratio path is never taken, even at 100.
        Dim is5OkuOverFlg As Boolean = sdc.Is5OkuOver(userContext, ds, ds)

        With drF2
            ' (13)　控除不足還付税額

            '課税売上割合が９５％以上の場合に入力可
            If is5OkuOverFlg = False AndAlso ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) >= 95 Then
                .Item("Fhyo2Kingaku13") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku12"), False)
            Else
                .Item("Fhyo2Kingaku13") = DBNull.Value
            End If

            ' (16)　課税標準額に対応する消費税額×控除対象仕入れ税額／課税標準額に対する消費税額

            '仕入控除按分区分による計算
            If ShzNullReplace.NBool(drKomonsaki.Item("ShirekojoAnbunKbn")) Then
                '２．課税売上割合に準ずる割合が１００％ではない
                If Not ShzNullReplace.NDec(drKomonsaki.Item("JunzuruWariai"), False) = 0 Then
                    ' ----(16)　課税標準額に対応する消費税額×控除対象仕入れ税額／課税標準額に対する消費税額
                    .Item("Fhyo2Kingaku16") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku14"), False) + _
                                              ShzNullReplace.NDec(.Item("Fhyo2Kingaku15"), False) * ShzNullReplace.NDec(drKomonsaki.Item("JunzuruWariai"), False) / _
                                              100, 0)
                    '小数点以下切り捨て
                    .Item("Fhyo2Kingaku17") = DBNull.Value
                Else

                    ' ----(16)　課税標準額に対応する消費税額×-- 課税売上割合/ 課税標準額に対する消費税額
                    .Item("Fhyo2Kingaku16") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku14"), False) + _
                                              ShzNullReplace.NDec(.Item("Fhyo2Kingaku15"), False) * ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) / _
                                              100, 0)
                    '小数点以下切り捨て
                    .Item("Fhyo2Kingaku17") = DBNull.Value
                End If
            Else
                .Item("Fhyo2Kingaku14") = DBNull.Value
                .Item("Fhyo2Kingaku15") = DBNull.Value
                .Item("Fhyo2Kingaku16") = DBNull.Value

                ' --- (17) 課税標準額に対応する消費税額×課税売上割合 
                .Item("Fhyo2Kingaku17") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo2Kingaku12"), False) * ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) / _
                                                         100, 0)
                '小数点以下切り捨て
            End If

            ' When the flag is true, ⑭–⑰ are kept even at a ratio of 95 or more, so ⑯ or ⑰ then
            ' feeds ⑳.
            If is5OkuOverFlg = False AndAlso ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) >= 95 Then
                .Item("Fhyo2Kingaku14") = DBNull.Value
                .Item("Fhyo2Kingaku15") = DBNull.Value
                .Item("Fhyo2Kingaku16") = DBNull.Value
                .Item("Fhyo2Kingaku17") = DBNull.Value
            End If
            ' (20)　控除不足還付税額の計 

            If Not ShzNullReplace.NBool(.Item("Fhyo2Kingaku20Kbn")) Then
                '課税売上割合が９５％以上の場合 
                ' 「（13)+(18)+(19)」 
                If is5OkuOverFlg = False AndAlso ShzNullReplace.NDec(.Item("KazeiUriageRate"), False) >= 95 Then
                    .Item("Fhyo2Kingaku20") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku13"), False) + _
                                              ShzNullReplace.NDec(.Item("Fhyo2Kingaku18"), False) + _
                                              ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"), False)

                    '課税売上割合が９５％未満の場合 
                Else
                    If ShzNullReplace.NBool(drKomonsaki.Item("ShirekojoAnbunKbn")) Then
                        'ａ　「（16)+(18)+(19)」 
                        .Item("Fhyo2Kingaku20") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku16"), False) + _
                                                  ShzNullReplace.NDec(.Item("Fhyo2Kingaku18"), False) + _
                                                  ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"), False)
                    Else
                        'ｂ　「（17)+(18)+(19)」
                        .Item("Fhyo2Kingaku20") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku17"), False) + _
                                                  ShzNullReplace.NDec(.Item("Fhyo2Kingaku18"), False) + _
                                                  ShzNullReplace.NDec(.Item("Fhyo2Kingaku19"), False)
                    End If
                End If
            End If

            '控除過大調整　マイナスの場合は符号を反転して設定
            If Not ShzNullReplace.NBool(.Item("Fhyo2Kingaku21Kbn")) _
                Then
                ' The sign flip and exclusive clearing of ⑳ and ㉑ follow the same rules as in
                ' Fuhyo2Sub1.
                .Item("Fhyo2Kingaku21") = DBNull.Value
                If ShzNullReplace.NDec(.Item("Fhyo2Kingaku20"), False) < 0 Then
                    .Item("Fhyo2Kingaku21") = ShzNullReplace.NDec(.Item("Fhyo2Kingaku20"), False) * -1
                    .Item("Fhyo2Kingaku20") = DBNull.Value
                End If
            Else
                If Not ShzNullReplace.NBool(.Item("Fhyo2Kingaku20Kbn")) Then
                    .Item("Fhyo2Kingaku20") = DBNull.Value
                End If
            End If
        End With

        Return ds

    End Function

End Class
