Partial Public Class ShzCalcLogic

    '***************************************************
    '　付表５（簡易課税）の計算
    '***************************************************
    Public Function Fuhyo5(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
                           ByVal ds As DataSet _
                           ) As DataSet

        ' Fills 付表５ on the first row of T_ShzFhyo5Kani and returns the dataset after the limit
        ' checks. Each of the three tables must hold at least one row, because Rows(0) on an empty
        ' table throws IndexOutOfRangeException, and only row 0 of each table is read. Throughout,
        ' a field whose matching Kbn flag is true keeps its stored value instead of being
        ' recalculated.
        Dim ShzFhyo5KaniRow As DataRow
        ' Holds the first row of T_ShzKazeiUriage. Only its KazeiUriageKingaku17 column is read,
        ' and only when HojinKojinKbn is true, to seed Fhyo5Kingaku1. Nothing in this method
        ' writes to this row.
        Dim ZeimushoRow As DataRow
        ' Holds the first row of M_CmmKomonsakiInfo. It supplies the HojinKojinKbn, JigyobunruiKbn
        ' and JigyoKbn1 to JigyoKbn5 flags that choose every branch below. The method only reads
        ' it.
        Dim CmmKomonsakiRow As DataRow

        ' Running maximum for the scan over Fhyo5Sanshutsu18 to 29 that picks the selection line.
        ' It is set only inside that scan, and only when Fhyo5Sanshutsu30SelectKbn is false.
        Dim decCnt As Decimal
        ' In each two-category block, this holds the pair's first category tax times that
        ' category's own rate, truncated to whole units.
        Dim decCnt1 As Decimal
        ' In each two-category block, this holds the total tax minus the first category's tax,
        ' times the pair's second rate, truncated to whole units.
        Dim decCnt2 As Decimal
        ' Receives Fhyo5Sanshutsu30Select as a Decimal so it can be compared against 18D to 29D
        ' when Fhyo5Sanshutsu30 is copied.
        Dim decSelect As Decimal


        ' DataSet.Tables returns Nothing for an unknown name, so a missing table fails here with
        ' NullReferenceException. The row obtained is the live DataRow inside ds, so every .Item
        ' assignment through it changes the caller's dataset directly.
        ShzFhyo5KaniRow = ds.Tables("T_ShzFhyo5Kani").Rows(0)
        ' Only the sales figure for the individual branch is taken from this row.
        ZeimushoRow = ds.Tables("T_ShzKazeiUriage").Rows(0)
        ' The flags read from this row stay fixed for the whole call. JigyobunruiKbn is tested
        ' three times below, and each test sees the same value.
        CmmKomonsakiRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)


        ' This first With block does the work shared by both paths: the individual sales seed, the
        ' path-specific resets, Fhyo5Kingaku4 and the single-category Fhyo5Kingaku5. The breakdown
        ' work reopens the same row later and depends on the Fhyo5Kingaku4 computed here.
        With ShzFhyo5KaniRow

            '個人法人区分＝個人　場合

            If Shz.Data2005.ShzNullReplace.NBool(CmmKomonsakiRow("HojinKojinKbn")) Then
                '項番１　収入金額
                If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Kingaku1Kbn")) = False Then

                    ' The sales figure is rounded down to whole thousands before the 4% is taken,
                    ' and reversing the order changes the result. For example, 1,234,567 becomes
                    ' 1,234,000, and the next step gives 49,360 rather than the 49,382 that taking
                    ' 4% first would give.
                    .Item("Fhyo5Kingaku1") = _
                                Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(ZeimushoRow("KazeiUriageKingaku17"), False), -3)

                    ' This reads back the value written by the previous assignment, so the two
                    ' must stay in this order. The result is truncated to whole units.
                    .Item("Fhyo5Kingaku1") = _
                                Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku1"), False) * 4 / 100, 0)
                End If
            End If

            ' JigyobunruiKbn chooses the path. False uses one category rate for Fhyo5Kingaku5, and
            ' true runs the per-category breakdown. On the single-category path every breakdown
            ' field is blanked and its Kbn flag reset to 0, so switching to the breakdown later
            ' recalculates those fields instead of keeping stored ones.
            If Shz.Data2005.ShzNullReplace.NBool(CmmKomonsakiRow("JigyobunruiKbn")) = False Then

                ' The five category sales and shares are blanked, but Fhyo5KazeiUriage6 and the
                ' Fhyo5KazeiUriage6Kbn and Fhyo5UriageRate7Kbn to 11Kbn flags are left as they
                ' are. A flagged total or share can therefore survive a switch back to the
                ' breakdown path.
                .Item("Fhyo5KazeiUriage7") = System.DBNull.Value
                ' Only the value is cleared here. The Kbn flag for this share is not reset.
                .Item("Fhyo5UriageRate7") = System.DBNull.Value
                .Item("Fhyo5KazeiUriage8") = System.DBNull.Value
                .Item("Fhyo5UriageRate8") = System.DBNull.Value
                ' Same pattern for category 9: the sales and share are blanked, and no flag is
                ' touched.
                .Item("Fhyo5KazeiUriage9") = System.DBNull.Value
                .Item("Fhyo5UriageRate9") = System.DBNull.Value
                ' Same pattern for category 10.
                .Item("Fhyo5KazeiUriage10") = System.DBNull.Value
                .Item("Fhyo5UriageRate10") = System.DBNull.Value
                ' Same pattern for category 11, the last of the five sales columns.
                .Item("Fhyo5KazeiUriage11") = System.DBNull.Value
                .Item("Fhyo5UriageRate11") = System.DBNull.Value
                ' The total and the five category tax amounts are blanked. On the breakdown path
                ' the total is always rebuilt from 13 to 17, so only 13 to 17 carry user input.
                .Item("Fhyo5Shouhizei12") = System.DBNull.Value
                .Item("Fhyo5Shouhizei13") = System.DBNull.Value
                .Item("Fhyo5Shouhizei14") = System.DBNull.Value
                .Item("Fhyo5Shouhizei15") = System.DBNull.Value
                .Item("Fhyo5Shouhizei16") = System.DBNull.Value
                .Item("Fhyo5Shouhizei17") = System.DBNull.Value
                ' From here each calculated line is blanked together with its Kbn flag. That is
                ' the difference from the sales and share fields above, whose flags stay set.
                .Item("Fhyo5Sanshutsu18") = System.DBNull.Value
                ' The flag is written as the number 0 rather than DBNull.
                .Item("Fhyo5Sanshutsu18Kbn") = 0
                ' The 75% line is cleared, but Fhyo5Sanshutsu19MinashiKbn is not, so its last
                ' marker stays on the row on this path.
                .Item("Fhyo5Sanshutsu19") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu19Kbn") = 0
                ' The ten two-category lines, 20 to 29, are cleared with their flags one pair at a
                ' time.
                .Item("Fhyo5Sanshutsu20") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu20Kbn") = 0
                .Item("Fhyo5Sanshutsu21") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu21Kbn") = 0
                .Item("Fhyo5Sanshutsu22") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu22Kbn") = 0
                .Item("Fhyo5Sanshutsu23") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu23Kbn") = 0
                .Item("Fhyo5Sanshutsu24") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu24Kbn") = 0
                .Item("Fhyo5Sanshutsu25") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu25Kbn") = 0
                .Item("Fhyo5Sanshutsu26") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu26Kbn") = 0
                .Item("Fhyo5Sanshutsu27") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu27Kbn") = 0
                .Item("Fhyo5Sanshutsu28") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu28Kbn") = 0
                .Item("Fhyo5Sanshutsu29") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu29Kbn") = 0
                ' Fhyo5Sanshutsu18 is the default selection, matching the starting point of the
                ' largest-amount pick.
                .Item("Fhyo5Sanshutsu30Select") = 18
                ' Clearing the selection's flag lets the scan in the breakdown path choose freely
                ' on a later call, instead of keeping a stored choice.
                .Item("Fhyo5Sanshutsu30SelectKbn") = 0
                ' The chosen amount is blanked, and its flag is reset on the next line.
                .Item("Fhyo5Sanshutsu30") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu30Kbn") = 0
            Else
                ' On the breakdown path the single-category result is blanked, and nothing on that
                ' path writes it again.
                .Item("Fhyo5Kingaku5") = System.DBNull.Value
            End If


            '項番４　収入金額から差し引く金額の計
            .Item("Fhyo5Kingaku4") = _
                        Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku1"), False) _
                            + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku2"), False) _
                                - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku3"), False)

            ' The flags are tested from JigyoKbn1 to JigyoKbn5 and each one overwrites
            ' Fhyo5Kingaku5, so when several are set the last one tested wins. When none is set,
            ' Fhyo5Kingaku5 keeps whatever it held before this call. Example: Kingaku4 1,000,001
            ' with JigyoKbn1 gives 900,000 after 900,000.9 is truncated.
            If Shz.Data2005.ShzNullReplace.NBool(CmmKomonsakiRow("JigyobunruiKbn")) = False Then

                '事業分類「第一事業」選択
                If Shz.Data2005.ShzNullReplace.NBool(CmmKomonsakiRow("JigyoKbn1")) Then

                    '項番５　第一事業選択時
                    .Item("Fhyo5Kingaku5") = _
                                Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.9D, 0)

                End If

                '事業分類「第二事業」選択
                If Shz.Data2005.ShzNullReplace.NBool(CmmKomonsakiRow("JigyoKbn2")) Then

                    '項番５　第二事業選択時
                    .Item("Fhyo5Kingaku5") = _
                                Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.8D, 0)

                End If

                '事業分類「第三事業（1）」選択
                If Shz.Data2005.ShzNullReplace.NBool(CmmKomonsakiRow("JigyoKbn3")) Then

                    '項番５　第三事業（1）選択時
                    .Item("Fhyo5Kingaku5") = _
                                Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.7D, 0)

                End If

                '事業分類「第四事業（2）から（6）」選択
                If Shz.Data2005.ShzNullReplace.NBool(CmmKomonsakiRow("JigyoKbn4")) Then

                    '項番５　第四事業（2）から（6）選択時
                    .Item("Fhyo5Kingaku5") = _
                                Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.6D, 0)

                End If

                '事業分類「第五事業（7）」選択
                If Shz.Data2005.ShzNullReplace.NBool(CmmKomonsakiRow("JigyoKbn5")) Then

                    '項番５　第五事業（7）選択時
                    .Item("Fhyo5Kingaku5") = _
                                Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.5D, 0)

                End If
            End If
        End With

        ' The breakdown path fills the total sales, each category's share, the weighted average
        ' (Fhyo5Sanshutsu18), the single-category 75% rule (19), the ten two-category pairs (20 to
        ' 29), and finally the selection and amount in Fhyo5Sanshutsu30.
        If Shz.Data2005.ShzNullReplace.NBool(CmmKomonsakiRow("JigyobunruiKbn")) Then

            ' The second With block reopens the same row object. It runs only when JigyobunruiKbn
            ' is true, so on this path Fhyo5Kingaku5 stays blank from the first block.
            With ShzFhyo5KaniRow

                ' When the flag is set, the stored total, even one that differs from the sum of 7
                ' to 11, drives the shares, the zero test below and every pair test. In the pair
                ' tests it is the divisor of the combined share.
                If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5KazeiUriage6Kbn")) = False Then

                    ' The total sums the five categories unless its Kbn flag keeps a stored total.
                    ' In that case the shares below divide by the stored figure and need not add
                    ' up to 100.
                    .Item("Fhyo5KazeiUriage6") = _
                                    Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) _
                                        + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) _
                                            + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) _
                                                    + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False)

                End If

                ' A zero total would make the share division fail, so the shares become 0 instead.
                ' Each share still follows its own Kbn flag.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) = 0D Then

                    ' When the total is zero, a flagged share keeps its stored value while the
                    ' unflagged ones drop to 0. A flagged share of 80 can therefore still trigger
                    ' the 75% line with a zero total.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate7Kbn")) = False Then
                        ' A share of 0 is below 75. If all five end at 0, both the 75% amount and
                        ' its marker are blanked further down.
                        .Item("Fhyo5UriageRate7") = 0
                    End If

                    ' Same zero rule for category 8.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate8Kbn")) = False Then
                        .Item("Fhyo5UriageRate8") = 0
                    End If

                    ' Same zero rule for category 9.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate9Kbn")) = False Then
                        .Item("Fhyo5UriageRate9") = 0
                    End If

                    ' Same zero rule for category 10.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate10Kbn")) = False Then
                        .Item("Fhyo5UriageRate10") = 0
                    End If

                    ' Same zero rule for category 11.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate11Kbn")) = False Then
                        ' Each share is written only when its flag is false, so a share entered by
                        ' hand is never overwritten here.
                        .Item("Fhyo5UriageRate11") = 0
                    End If

                Else
                    '売上高の合計がある場合　売上割合

                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate7Kbn")) = False Then

                        ' The share is a percentage truncated to one decimal place: 333 out of a
                        ' total of 1,000 gives 33.3. Because of the truncation, 74.99% is stored
                        ' as 74.9 and misses the 75 threshold used below.
                        .Item("Fhyo5UriageRate7") = _
                                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) _
                                                / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) _
                                                    * 100, 1)

                    End If

                    ' Category 8's share is worked the same way. For example, 250 of 1,000 gives
                    ' 25 × 1 = 25.0, and 2 of 3 gives 66.666…, truncated to 66.6.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate8Kbn")) = False Then

                        ' Division happens before the ×100, so the truncation applies to the final
                        ' percentage, not to the ratio.
                        .Item("Fhyo5UriageRate8") = _
                                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) _
                                                / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) _
                                                    * 100, 1)

                    End If

                    ' Category 9's share. Example: 175 of 1,000 gives 17.5.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate9Kbn")) = False Then

                        ' The divisor is the possibly stored Fhyo5KazeiUriage6, which the zero
                        ' test above has already ruled out as 0.
                        .Item("Fhyo5UriageRate9") = _
                                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) _
                                                / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) _
                                                    * 100, 1)

                    End If

                    ' Category 10's share. Example: 1 of 3 gives 33.333…, truncated to 33.3.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate10Kbn")) = False Then

                        ' The same percentage formula as the other categories, one decimal place,
                        ' truncated.
                        .Item("Fhyo5UriageRate10") = _
                                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) _
                                                / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) _
                                                    * 100, 1)

                    End If

                    ' Category 11's share. A negative category sales amount gives a negative
                    ' share, which the ±999.9 limit at the end of the method still allows.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5UriageRate11Kbn")) = False Then

                        ' This is the last share written. All five are settled before the total
                        ' tax, the 75% tests and the pair tests read them.
                        .Item("Fhyo5UriageRate11") = _
                                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) _
                                                / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) _
                                                    * 100, 1)

                    End If

                End If


                '消費税額の計
                .Item("Fhyo5Shouhizei12") = _
                    Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False) _
                        + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei14"), False) _
                            + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei15"), False) _
                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei16"), False) _
                                    + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei17"), False)

                ' Fhyo5Shouhizei12, the sum of the five category taxes, is recalculated on every
                ' call with no Kbn override. This weighted average divides by it, so a zero total
                ' tax gives 0 instead.
                If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu18Kbn")) = False Then

                    ' The test reads the total just recalculated above, so a stored total tax
                    ' cannot slip past it.
                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) = 0D Then

                        ' With a zero total tax this line is 0. The pair lines also become 0
                        ' through the combined zero test further down, so the later scan is left
                        ' comparing 0 with the 75% line.
                        .Item("Fhyo5Sanshutsu18") = 0

                    Else

                        ' Each category tax is multiplied by its rate and truncated on its own
                        ' before the sum. The sum is then multiplied by Fhyo5Kingaku4 before
                        ' dividing by the total tax, so the ratio is not rounded first. Example:
                        ' Kingaku4 1,000,000 with taxes 30,000, 15,000 and 5,000 in Shouhizei13 to
                        ' 15 (total 50,000) gives 27,000 + 12,000 + 3,500 = 42,500, and 1,000,000
                        ' × 42,500 / 50,000 = 850,000.
                        .Item("Fhyo5Sanshutsu18") = _
                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                * (Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False) * 0.9D, 0) _
                                 + Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei14"), False) * 0.8D, 0) _
                                 + Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei15"), False) * 0.7D, 0) _
                                 + Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei16"), False) * 0.6D, 0) _
                                 + Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei17"), False) * 0.5D, 0)) _
                                / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)

                    End If

                End If

                ' The five tests run in category order and each one overwrites Fhyo5Sanshutsu19,
                ' so when more than one share is 75 or more the last category tested wins.
                ' Computed shares total at most 100, so that can only happen when a Kbn flag keeps
                ' a stored share. The test uses the truncated percentage, so 75.0 qualifies and
                ' 74.9 does not. Example: Kingaku4 1,000,000 with category 8 at 80% gives 800,000.
                If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu19Kbn")) = False Then
                    '売上割合が７５％以上の事業がある場合
                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) >= 75 _
                    Then

                        ' Category 7 at 75% or more applies 0.9 to the whole Fhyo5Kingaku4.
                        ' Example: 1,234,567 × 0.9 = 1,111,110.3, truncated to 1,111,110.
                        .Item("Fhyo5Sanshutsu19") = _
                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                * 0.9D, 0)

                    End If

                    ' Category 8 at 75% or more applies 0.8.
                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) >= 75 _
                    Then

                        ' Example: 1,234,567 × 0.8 = 987,653.6, truncated to 987,653.
                        .Item("Fhyo5Sanshutsu19") = _
                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                * 0.8D, 0)

                    End If

                    ' Category 9 at 75% or more applies 0.7.
                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) >= 75 _
                    Then

                        ' Example: 1,234,567 × 0.7 = 864,196.9, truncated to 864,196.
                        .Item("Fhyo5Sanshutsu19") = _
                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                * 0.7D, 0)

                    End If

                    ' Category 10 at 75% or more applies 0.6.
                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) >= 75 _
                    Then

                        ' Example: 1,234,567 × 0.6 = 740,740.2, truncated to 740,740.
                        .Item("Fhyo5Sanshutsu19") = _
                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                * 0.6D, 0)

                    End If

                    ' Category 11 at 75% or more applies 0.5, the last test and so the winner when
                    ' several shares qualify.
                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) >= 75 _
                    Then

                        ' Example: 1,234,567 × 0.5 = 617,283.5, truncated to 617,283.
                        .Item("Fhyo5Sanshutsu19") = _
                            Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                * 0.5D, 0)

                    End If

                    '売上割合が全て７５％を下回る場合
                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) < 75 _
                    And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) < 75 _
                    And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) < 75 _
                    And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) < 75 _
                    And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) < 75 _
                    Then

                        ' When no share reaches 75 the line is blanked rather than set to 0.
                        .Item("Fhyo5Sanshutsu19") = System.DBNull.Value

                    End If

                End If

                'いずれかの売上割合が７５％以上を占める場合に当てはまるものに○
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) >= 75 Then

                    ' The marker (1 to 5) names the category that reached 75%, with the same
                    ' last-one-wins order. These tests run even when Fhyo5Sanshutsu19Kbn keeps a
                    ' stored amount, so the marker follows the shares, not that stored amount.
                    .Item("Fhyo5Sanshutsu19MinashiKbn") = 1

                End If

                ' Category 8 reaching 75% sets marker 2 and replaces any 1 written above.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) >= 75 Then

                    ' The marker's number is the category's position, 1 to 5, not the line number
                    ' of its sales column.
                    .Item("Fhyo5Sanshutsu19MinashiKbn") = 2

                End If

                ' Category 9 sets marker 3.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) >= 75 Then

                    ' Only a later category can replace this value in the same call.
                    .Item("Fhyo5Sanshutsu19MinashiKbn") = 3

                End If

                ' Category 10 sets marker 4.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) >= 75 Then

                    ' It is replaced only if category 11 also reaches 75%.
                    .Item("Fhyo5Sanshutsu19MinashiKbn") = 4

                End If


                ' Category 11 sets marker 5, the final value whenever its share qualifies.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) >= 75 Then

                    ' There is no Kbn flag for this marker, so it is recalculated on every
                    ' breakdown call.
                    .Item("Fhyo5Sanshutsu19MinashiKbn") = 5

                End If


                '売上割合が全て７５％を下回る場合
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) < 75 _
                And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) < 75 _
                And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) < 75 _
                And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) < 75 _
                And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) < 75 _
                Then

                    ' No category reached 75%, so the marker is blanked.
                    .Item("Fhyo5Sanshutsu19MinashiKbn") = System.DBNull.Value

                End If

                ' Both divisors of the pair calculations are checked here: total sales divides the
                ' pair share, and total tax divides the amount. If either is zero, every pair line
                ' becomes 0 (unless its Kbn flag keeps it), so nothing below divides by zero.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) = 0D _
                Or Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) = 0D Then
                    ' When either divisor is zero, unflagged pair lines become 0 instead of being
                    ' blanked. That differs from a failed pair test, which blanks the line.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu20Kbn")) = False Then
                        ' A value of 0 here is later cleared to DBNull anyway if fewer than three
                        ' categories have positive sales.
                        .Item("Fhyo5Sanshutsu20") = 0
                    End If
                    ' The same zero rule applies to pair 7+9 and to each following pair.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu21Kbn")) = False Then
                        .Item("Fhyo5Sanshutsu21") = 0
                    End If
                    ' Pair 7+10 is zeroed unless its flag keeps a stored amount.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu22Kbn")) = False Then
                        .Item("Fhyo5Sanshutsu22") = 0
                    End If
                    ' Pair 7+11.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu23Kbn")) = False Then
                        .Item("Fhyo5Sanshutsu23") = 0
                    End If
                    ' Pair 8+9.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu24Kbn")) = False Then
                        .Item("Fhyo5Sanshutsu24") = 0
                    End If
                    ' Pair 8+10.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu25Kbn")) = False Then
                        .Item("Fhyo5Sanshutsu25") = 0
                    End If
                    ' Pair 8+11.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu26Kbn")) = False Then
                        .Item("Fhyo5Sanshutsu26") = 0
                    End If
                    ' Pair 9+10.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu27Kbn")) = False Then
                        .Item("Fhyo5Sanshutsu27") = 0
                    End If
                    ' Pair 9+11.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu28Kbn")) = False Then
                        .Item("Fhyo5Sanshutsu28") = 0
                    End If
                    ' Pair 10+11, the last of the ten.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu29Kbn")) = False Then
                        .Item("Fhyo5Sanshutsu29") = 0
                    End If

                Else
                    '２種類の事業の売上割合の合計で計算する

                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu20Kbn")) = False Then
                        ' Pair of categories 7 and 8. The combined share is truncated to two
                        ' decimals, so 0.7499 counts as 0.74 and fails the 0.75 test. Both
                        ' categories must have positive sales, so a single category at 75% or more
                        ' does not qualify a pair on its own. The total sales divisor is non-zero
                        ' here because of the zero test above.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) > 0D Then

                            ' The pair's higher-rate category keeps its own rate (0.9 on
                            ' Fhyo5Shouhizei13). All the remaining tax, from whichever categories,
                            ' takes the pair's lower rate (0.8). Using the figures from the
                            ' Fhyo5Sanshutsu18 example, 27,000 + (50,000 − 30,000) × 0.8 = 43,000,
                            ' which gives 860,000. That beats the 850,000 weighted average because
                            ' category 15's tax is raised from 0.7 to 0.8.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False) * 0.9D, 0)
                            ' decCnt1 and decCnt2 are scratch values shared by every pair block,
                            ' and each block assigns both before using them.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False)) * 0.8D, 0)

                            ' Fhyo5Kingaku4 is multiplied by the adjusted tax before the division
                            ' by the total tax, and only the final result is truncated. The pair
                            ' test uses sales shares, while the amount is weighted by tax amounts.
                            .Item("Fhyo5Sanshutsu20") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        Else
                            ' A pair that fails the test is blanked, not set to 0.
                            .Item("Fhyo5Sanshutsu20") = System.DBNull.Value
                        End If
                    End If

                    ' The remaining pairs follow the same pattern. The first category's tax keeps
                    ' its rate, and everything else takes the second category's rate:
                    ' Fhyo5Sanshutsu21 is 7+9 (0.9/0.7), 22 is 7+10 (0.9/0.6), 23 is 7+11
                    ' (0.9/0.5), 24 is 8+9 (0.8/0.7), 25 is 8+10 (0.8/0.6), 26 is 8+11 (0.8/0.5),
                    ' 27 is 9+10 (0.7/0.6), 28 is 9+11 (0.7/0.5) and 29 is 10+11 (0.6/0.5). Sales
                    ' column N always pairs with tax column N+6.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu21Kbn")) = False Then

                        ' Pair 7+9. Example: sales of 500 and 260 out of 1,000 give 0.76, which
                        ' passes. Both amounts are positive, so the pair qualifies.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) > 0D Then

                            ' Category 7's tax keeps 0.9, exactly as in the 7+8 pair.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False) * 0.9D, 0)
                            ' The rest of the tax takes 0.7. Example: if the total minus category
                            ' 7's tax is 12,345, this gives 8,641.5, truncated to 8,641.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False)) * 0.7D, 0)
                            ' Same final formula as the 7+8 pair: Kingaku4 × (decCnt1 + decCnt2) ÷
                            ' total tax, truncated.
                            .Item("Fhyo5Sanshutsu21") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)

                        Else
                            ' A failed test or a zero-or-negative sales amount in either category
                            ' blanks this line.
                            .Item("Fhyo5Sanshutsu21") = System.DBNull.Value
                        End If
                    End If

                    ' Pair 7+10. Example: 400 and 350 out of 1,000 give exactly 0.75, which passes
                    ' because the test is greater than or equal.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu22Kbn")) = False Then
                        ' The ratio is truncated to two decimals before the comparison with 0.75.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) > 0D Then

                            ' Category 7's tax again keeps 0.9.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False) * 0.9D, 0)
                            ' The rest takes 0.6. With the running figures (total 50,000, category
                            ' 7 at 30,000), that is 20,000 × 0.6 = 12,000, so the adjusted tax is
                            ' 27,000 + 12,000 = 39,000.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False)) * 0.6D, 0)
                            ' Continuing that example, 1,000,000 × 39,000 ÷ 50,000 = 780,000.
                            .Item("Fhyo5Sanshutsu22") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        Else
                            ' Blanked when the pair does not qualify.
                            .Item("Fhyo5Sanshutsu22") = System.DBNull.Value
                        End If
                    End If

                    ' Pair 7+11. Example: 600 and 149 out of 1,000 give 0.749, truncated to 0.74,
                    ' so the pair fails and the line is blanked.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu23Kbn")) = False Then
                        ' Same two-decimal truncation, with 11 as the second category.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) > 0D Then

                            ' Category 7's tax keeps 0.9.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False) * 0.9D, 0)
                            ' The rest takes 0.5. With the running figures, 20,000 × 0.5 = 10,000,
                            ' for an adjusted tax of 37,000.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False)) * 0.5D, 0)
                            ' That gives 1,000,000 × 37,000 ÷ 50,000 = 740,000.
                            .Item("Fhyo5Sanshutsu23") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        Else
                            ' Blanked when the pair does not qualify.
                            .Item("Fhyo5Sanshutsu23") = System.DBNull.Value
                        End If
                    End If

                    ' Pair 8+9. From here the first category is 8, so its tax column is
                    ' Fhyo5Shouhizei14.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu24Kbn")) = False Then
                        ' The test mirrors the earlier pairs, using sales columns 8 and 9.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) > 0D Then

                            ' Category 8's tax keeps 0.8. Example: 20,000 × 0.8 = 16,000.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei14"), False) * 0.8D, 0)
                            ' The remaining 30,000 of a 50,000 total takes 0.7, giving 21,000.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei14"), False)) * 0.7D, 0)
                            ' The adjusted tax is 37,000, so Kingaku4 1,000,000 gives 740,000.
                            .Item("Fhyo5Sanshutsu24") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        Else
                            ' Blanked when the pair does not qualify.
                            .Item("Fhyo5Sanshutsu24") = System.DBNull.Value
                        End If
                    End If

                    ' Pair 8+10.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu25Kbn")) = False Then
                        ' Same test, with sales columns 8 and 10.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) > 0D Then

                            ' Category 8's tax keeps 0.8. With the same figures, 16,000.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei14"), False) * 0.8D, 0)
                            ' The remaining 30,000 at 0.6 gives 18,000.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei14"), False)) * 0.6D, 0)
                            ' The adjusted tax is 34,000, so 1,000,000 × 34,000 ÷ 50,000 =
                            ' 680,000.
                            .Item("Fhyo5Sanshutsu25") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        Else
                            ' Blanked when the pair does not qualify.
                            .Item("Fhyo5Sanshutsu25") = System.DBNull.Value
                        End If
                    End If

                    ' Pair 8+11.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu26Kbn")) = False Then
                        ' Same test, with sales columns 8 and 11.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) > 0D Then

                            ' Category 8's tax keeps 0.8, giving 16,000 in the running example.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei14"), False) * 0.8D, 0)
                            ' The remaining 30,000 at 0.5 gives 15,000.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei14"), False)) * 0.5D, 0)
                            ' The adjusted tax is 31,000, which gives 620,000.
                            .Item("Fhyo5Sanshutsu26") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        Else
                            ' Blanked when the pair does not qualify.
                            .Item("Fhyo5Sanshutsu26") = System.DBNull.Value
                        End If
                    End If

                    ' Pair 9+10. Its first category is 9, with tax in Fhyo5Shouhizei15.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu27Kbn")) = False Then
                        ' Same test, with sales columns 9 and 10.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) > 0D Then

                            ' Category 9's tax keeps 0.7. Example: 10,000 × 0.7 = 7,000.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei15"), False) * 0.7D, 0)
                            ' The remaining 40,000 at 0.6 gives 24,000.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei15"), False)) * 0.6D, 0)
                            ' The adjusted tax is 31,000, so Kingaku4 1,000,000 gives 620,000.
                            .Item("Fhyo5Sanshutsu27") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        Else
                            ' Blanked when the pair does not qualify.
                            .Item("Fhyo5Sanshutsu27") = System.DBNull.Value
                        End If
                    End If

                    ' Pair 9+11.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu28Kbn")) = False Then
                        ' Same test, with sales columns 9 and 11.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) > 0D Then

                            ' Category 9's tax keeps 0.7, giving 7,000 in the running example.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei15"), False) * 0.7D, 0)
                            ' The remaining 40,000 at 0.5 gives 20,000.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei15"), False)) * 0.5D, 0)
                            ' The adjusted tax is 27,000, which gives 540,000.
                            .Item("Fhyo5Sanshutsu28") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        Else
                            ' Blanked when the pair does not qualify.
                            .Item("Fhyo5Sanshutsu28") = System.DBNull.Value
                        End If
                    End If

                    ' Pair 10+11, the lowest-rate pair. Its first category's tax is
                    ' Fhyo5Shouhizei16.
                    If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu29Kbn")) = False Then
                        ' Same test, with sales columns 10 and 11.
                        If Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) _
                                                + Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False)) _
                                            / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False), 2) >= 0.75 _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) > 0D _
                        And Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) > 0D Then

                            ' Category 10's tax keeps 0.6. Example: 5,000 × 0.6 = 3,000.
                            decCnt1 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei16"), False) * 0.6D, 0)
                            ' The remaining 45,000 at 0.5 gives 22,500.
                            decCnt2 = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) - Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei16"), False)) * 0.5D, 0)
                            ' The adjusted tax is 25,500, so 1,000,000 × 25,500 ÷ 50,000 =
                            ' 510,000.
                            .Item("Fhyo5Sanshutsu29") _
                                    = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) _
                                                  * (decCnt1 + decCnt2) _
                                                      / Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        Else
                            ' Blanked when the pair does not qualify.
                            .Item("Fhyo5Sanshutsu29") = System.DBNull.Value
                        End If
                    End If

                End If

                ' The count is declared inside the With block but is an ordinary local of the
                ' method. It is read only by the three-category test below.
                Dim intSanshutsuCount As Integer

                ' Counts the categories whose sales are positive. A negative amount does not count.
                intSanshutsuCount = 0
                '売上のある事業の数
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) > 0D Then
                    ' Category 7 counts when its sales are above zero.
                    intSanshutsuCount = intSanshutsuCount + 1
                End If

                ' Category 8 uses the same positive-sales test.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) > 0D Then
                    intSanshutsuCount = intSanshutsuCount + 1
                End If

                ' Category 9.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) > 0D Then
                    intSanshutsuCount = intSanshutsuCount + 1
                End If

                ' Category 10.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) > 0D Then
                    intSanshutsuCount = intSanshutsuCount + 1
                End If

                ' Category 11. After this test the count is between 0 and 5.
                If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) > 0D Then
                    intSanshutsuCount = intSanshutsuCount + 1
                End If

                ' This runs after the pair block and ignores the Fhyo5Sanshutsu20Kbn to 29Kbn
                ' flags, so with fewer than three categories having sales, every pair line is
                ' blanked, including stored ones. With exactly two categories, their pair reaches
                ' 100% and is computed above, then dropped here.
                If intSanshutsuCount < 3 Then

                    '項番20から29に書き出しされた値をクリアーする

                    .Item("Fhyo5Sanshutsu20") = System.DBNull.Value
                    .Item("Fhyo5Sanshutsu21") = System.DBNull.Value
                    ' The pair with 10 is blanked in the same sweep.
                    .Item("Fhyo5Sanshutsu22") = System.DBNull.Value
                    .Item("Fhyo5Sanshutsu23") = System.DBNull.Value
                    .Item("Fhyo5Sanshutsu24") = System.DBNull.Value
                    .Item("Fhyo5Sanshutsu25") = System.DBNull.Value
                    .Item("Fhyo5Sanshutsu26") = System.DBNull.Value
                    .Item("Fhyo5Sanshutsu27") = System.DBNull.Value
                    .Item("Fhyo5Sanshutsu28") = System.DBNull.Value
                    .Item("Fhyo5Sanshutsu29") = System.DBNull.Value

                End If

                '項番１８から２９のうち最も多い額を選択
                If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu30SelectKbn")) = False Then

                    ' The selection is reset to 18 before the scan so a choice from an earlier run
                    ' is not kept. The comparisons are strictly greater-than, so on a tie the
                    ' lower-numbered line keeps the choice: if Fhyo5Sanshutsu18 and 20 are equal,
                    ' 18 stays selected.
                    .Item("Fhyo5Sanshutsu30Select") = 18
                    ' decCnt holds the largest amount seen so far in the scan.
                    decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu18"), False)
                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu19"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 19
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu19"), False)
                    End If

                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu20"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 20
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu20"), False)
                    End If

                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu21"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 21
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu21"), False)
                    End If

                    ' Example: a 780,000 here does not beat 860,000, so the choice stays at 20.
                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu22"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 22
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu22"), False)
                    End If

                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu23"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 23
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu23"), False)
                    End If

                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu24"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 24
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu24"), False)
                    End If

                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu25"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 25
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu25"), False)
                    End If

                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu26"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 26
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu26"), False)
                    End If

                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu27"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 27
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu27"), False)
                    End If

                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu28"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 28
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu28"), False)
                    End If

                    If Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu29"), False) > decCnt Then
                        .Item("Fhyo5Sanshutsu30Select") = 29
                        decCnt = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu29"), False)
                    End If

                End If

                '項番３０　選択された行の金額
                If Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu30Kbn")) = False Then

                    ' When Fhyo5Sanshutsu30SelectKbn is set, the selection is a stored value that
                    ' was not produced by the scan. Any value outside 18 to 29 makes
                    ' Fhyo5Sanshutsu30 zero. Otherwise it copies the chosen line's amount.
                    decSelect = Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu30Select"), False)

                    ' The comparison is on Decimal values, so only the exact values 18 to 29
                    ' match. A stored value such as 18.5 falls through to the final Else.
                    If decSelect = 18D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu18"), False)
                    ElseIf decSelect = 19D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu19"), False)
                    ElseIf decSelect = 20D Then
                        ' A pair line copied here may already have been cleared by the
                        ' three-category rule above.
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu20"), False)
                    ElseIf decSelect = 21D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu21"), False)
                    ElseIf decSelect = 22D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu22"), False)
                    ElseIf decSelect = 23D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu23"), False)
                    ElseIf decSelect = 24D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu24"), False)
                    ElseIf decSelect = 25D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu25"), False)
                    ElseIf decSelect = 26D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu26"), False)
                    ElseIf decSelect = 27D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu27"), False)
                    ElseIf decSelect = 28D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu28"), False)
                    ElseIf decSelect = 29D Then
                        .Item("Fhyo5Sanshutsu30") = _
                                                Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu29"), False)
                    Else
                        ' An out-of-range selection gives 0 rather than DBNull.
                        .Item("Fhyo5Sanshutsu30") = 0
                    End If

                End If

            End With

        End If


        ' This runs after both paths and overrides them. When Fhyo5Kingaku4 is below 1, every
        ' field from Fhyo5Kingaku4 onward is blanked, including the selection and the
        ' single-category result. Fhyo5Kingaku1 to 3 and the Kbn flags are kept.
        If Shz.Data2005.ShzNullReplace.NDec(ShzFhyo5KaniRow.Item("Fhyo5Kingaku4"), False) < 1D Then

            ' The block applies to both paths. Example: Kingaku1 10,000, Kingaku2 0 and Kingaku3
            ' 12,000 give Kingaku4 −2,000, so everything from Kingaku4 onward is blanked. A
            ' Kingaku4 of 0.5 is blanked the same way.
            With ShzFhyo5KaniRow

                ' Kingaku4 itself is blanked, even though it was just computed.
                .Item("Fhyo5Kingaku4") = System.DBNull.Value
                ' The single-category result is also cleared, whichever path produced it.
                .Item("Fhyo5Kingaku5") = System.DBNull.Value

                ' The sales total and the five category sales and shares are cleared, including
                ' any flagged values.
                .Item("Fhyo5KazeiUriage6") = System.DBNull.Value
                .Item("Fhyo5KazeiUriage7") = System.DBNull.Value
                .Item("Fhyo5UriageRate7") = System.DBNull.Value
                .Item("Fhyo5KazeiUriage8") = System.DBNull.Value
                .Item("Fhyo5UriageRate8") = System.DBNull.Value
                .Item("Fhyo5KazeiUriage9") = System.DBNull.Value
                .Item("Fhyo5UriageRate9") = System.DBNull.Value
                .Item("Fhyo5KazeiUriage10") = System.DBNull.Value
                .Item("Fhyo5UriageRate10") = System.DBNull.Value
                .Item("Fhyo5KazeiUriage11") = System.DBNull.Value
                .Item("Fhyo5UriageRate11") = System.DBNull.Value
                ' The total tax and the five category taxes are cleared.
                .Item("Fhyo5Shouhizei12") = System.DBNull.Value
                .Item("Fhyo5Shouhizei13") = System.DBNull.Value
                .Item("Fhyo5Shouhizei14") = System.DBNull.Value
                .Item("Fhyo5Shouhizei15") = System.DBNull.Value
                .Item("Fhyo5Shouhizei16") = System.DBNull.Value
                .Item("Fhyo5Shouhizei17") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu18") = System.DBNull.Value
                ' Fhyo5Sanshutsu19MinashiKbn is not in this list, so any marker set earlier
                ' survives the blanking.
                .Item("Fhyo5Sanshutsu19") = System.DBNull.Value
                ' The ten pair lines are cleared.
                .Item("Fhyo5Sanshutsu20") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu21") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu22") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu23") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu24") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu25") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu26") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu27") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu28") = System.DBNull.Value
                .Item("Fhyo5Sanshutsu29") = System.DBNull.Value
                ' The chosen amount is cleared.
                .Item("Fhyo5Sanshutsu30") = System.DBNull.Value
                ' The selection is blanked instead of being reset to 18. The 18 default is
                ' restored only by the single-category reset or by the scan on a later breakdown
                ' call.
                .Item("Fhyo5Sanshutsu30Select") = System.DBNull.Value

            End With
        End If



        ' This is applied to the whole T_ShzFhyo5Kani table with bounds of plus and minus fourteen
        ' nines. The dataset it returns is the one used and returned from here on.
        ds = DatasetLimitCheck(ds, "T_ShzFhyo5Kani", 99999999999999D, (99999999999999D) * (-1))


        ' The row is read again from the returned dataset rather than through ShzFhyo5KaniRow, so
        ' the tighter ±999.9 bound on the share columns lands in the table that is returned.
        With ds.Tables("T_ShzFhyo5Kani").Rows(0)

            ' Each share is read through NDec and what LimitCheck returns is written back, so the
            ' stored cell becomes that returned value rather than the original.
            .Item("Fhyo5UriageRate7") = _
                LimitCheck(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False), 999.9D, (999.9D) * (-1))

            ' Same ±999.9 bound for category 8's share.
            .Item("Fhyo5UriageRate8") = _
                LimitCheck(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False), 999.9D, (999.9D) * (-1))

            ' Category 9.
            .Item("Fhyo5UriageRate9") = _
                LimitCheck(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False), 999.9D, (999.9D) * (-1))

            ' Category 10.
            .Item("Fhyo5UriageRate10") = _
                LimitCheck(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False), 999.9D, (999.9D) * (-1))

            ' Category 11. This is the last write before the dataset is returned.
            .Item("Fhyo5UriageRate11") = _
                LimitCheck(Shz.Data2005.ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False), 999.9D, (999.9D) * (-1))

        End With

        ' The method returns the dataset from DatasetLimitCheck, including the rewritten shares.
        ' Callers should use this return value rather than the dataset they passed in.
        Return ds

    End Function


End Class
