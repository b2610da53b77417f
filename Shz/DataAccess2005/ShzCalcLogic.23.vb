Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "計算メソッド(仕入税額計算)"
    '****************************************************
    '機能      : 仕入税額計算①(控除対象仕入税額計算表)
    '返り値    : data
    '機能説明  : 控除対象仕入税額の計算
    '備考      :
    '****************************************************
    Private Function ShiireZeiCalcSub_F52_6S(ByVal ds As DataSet, ByVal i As String, _
                                        ByVal useGyoshu1 As Boolean, ByVal useGyoshu2 As Boolean, ByVal useGyoshu3 As Boolean, _
                                        ByVal useGyoshu4 As Boolean, ByVal useGyoshu5 As Boolean, ByVal useGyoshu6 As Boolean) As DataSet

#Region "クラス内共通変数の宣言"

        ' 課売りフラグ
        Dim gr_FlagKwri As Boolean

#End Region


        '項目の金額を取得する。
        Dim Kingaku2 As Decimal
        ' Kingaku3 holds the clamped category-2 amount and is passed as the amount argument to
        ' four of the fifteen ShiireZeiCalc calls, the ones whose first flag is useGyoshu2
        ' (targets 27 to 30). If a call's first flag and its amount variable ever disagree, that
        ' target is silently computed from another category's sales, because nothing checks the
        ' match.
        Dim Kingaku3 As Decimal
        ' Kingaku4 holds the clamped category-3 amount and feeds the three calls whose first flag
        ' is useGyoshu3 (targets 31, 32 and 33). Every Kingaku variable is assigned inside the
        ' With block before the first call, so the Decimal default of 0 never reaches
        ' ShiireZeiCalc.
        Dim Kingaku4 As Decimal
        ' Kingaku5 feeds the two calls whose first flag is useGyoshu4 (targets 34 and 35). The
        ' number of calls for first category k is 6 − k, so Kingaku2 feeds five calls, Kingaku3
        ' four, Kingaku4 three, Kingaku5 two and Kingaku6 one, fifteen in all.
        Dim Kingaku5 As Decimal
        ' Kingaku6 holds the clamped category-5 amount and is used only by the call for target 36.
        ' Kingaku2 through Kingaku6 are local to each call of this method and are re-read from the
        ' row every time, so no amount carries over between calls made with different i values.
        Dim Kingaku6 As Decimal
        Dim Kingaku7 As Decimal

        ' Only row 0 is read and written. A missing table raises NullReferenceException, and
        ' an empty table raises IndexOutOfRangeException, before anything is changed.
        With ds.Tables("T_Shz6ShuFhyo5_2Kani").Rows(0)

            ' Negative amounts are clamped to 0 before any ratio is applied. The sales figure
            ' for category k comes from column 13 + k. Kingaku2 through Kingaku6 serve as the
            ' first-category amount for pairs that start with categories 1 through 5.
            Kingaku2 = If(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14" & i), False) < 0, 0D, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14" & i), False)) 'ア
            ' This reads column 15 plus the suffix i, so for i = "D" the cell is
            ' Fhyo5_2Kingaku15D. NDec is called twice on the same cell, once for the test and once
            ' for the kept value. The cell is not written in between, and columns 14 to 19 are
            ' never targets in this method. For example, a cell holding -300 gives Kingaku3 = 0,
            ' and one holding 1,200 gives 1,200.
            Kingaku3 = If(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15" & i), False) < 0, 0D, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15" & i), False)) 'イ
            ' For an amount of exactly zero, 0 is not < 0, so the second branch runs and the
            ' result is still 0. The clamp therefore changes only strictly negative amounts.
            ' Column 16 plus i holds category 3 (13 + 3), and its value lands in Kingaku4.
            Kingaku4 = If(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16" & i), False) < 0, 0D, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16" & i), False)) 'ウ
            ' Only the amount argument is clamped. The other columns passed to ShiireZeiCalc (4,
            ' 6D, 7D to 12D and 13) go in as raw row values. For example, with i = "D" and
            ' Fhyo5_2Kingaku17D = -1, Kingaku5 becomes 0. The pairs (4,5) and (4,6) then pass 0 as
            ' their amount, while still passing the row's own unclamped 10D, 11D and 12D values.
            Kingaku5 = If(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17" & i), False) < 0, 0D, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17" & i), False)) 'エ
            ' Column 18 plus i holds category 5. If the suffix i names a column that is not in the
            ' table, DataRow.Item raises ArgumentException at the first such read. Every column
            ' read comes before the first target assignment, so in that case the row is left
            ' unchanged and nothing is returned.
            Kingaku6 = If(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18" & i), False) < 0, 0D, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18" & i), False))
            Kingaku7 = If(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19" & i), False) < 0, 0D, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19" & i), False))

            '[計算式]課税取引 × 割合

            '係数３
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22" & i & "Kbn"))
            ' Every call passes the target column's current value, so ShiireZeiCalc sees what
            ' is already there before this assignment replaces it. The D columns 7D to 12D and
            ' 6D are read for every i, while 4, 13 and the target use the i suffix. For i =
            ' "D", each target is computed from D-column inputs only.
            .Item("Fhyo5_2Kingaku22" & i) = ShiireZeiCalc(useGyoshu1, useGyoshu2, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku22" & i), _
                                                             .Item("Fhyo5_2Kingaku7D"), _
                                                             .Item("Fhyo5_2Kingaku8D"), _
                                                             Kingaku2, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.9D _
                                                             , 0.8D _
                                                             )

            '係数４
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23" & i & "Kbn"))
            ' Each pair keeps three things in step: the two useGyoshu flags, the two D columns
            ' and the two ratios. Category k maps to useGyoshu k, column (6 + k)D and ratio
            ' 1.0 - 0.1 × k. For example, category 3 maps to useGyoshu3, 9D and 0.7. This pair
            ' (1,3) therefore takes 7D with 0.9 and 9D with 0.7.
            .Item("Fhyo5_2Kingaku23" & i) = ShiireZeiCalc(useGyoshu1, useGyoshu3, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku23" & i), _
                                                             .Item("Fhyo5_2Kingaku7D"), _
                                                             .Item("Fhyo5_2Kingaku9D"), _
                                                             Kingaku2, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.9D, 0.7D _
                                                             )

            '係数６
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24" & i & "Kbn"))
            ' Pair (1,4): the second category's column is 10D with ratio 0.6.
            .Item("Fhyo5_2Kingaku24" & i) = ShiireZeiCalc(useGyoshu1, useGyoshu4, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku24" & i), _
                                                             .Item("Fhyo5_2Kingaku7D"), _
                                                             .Item("Fhyo5_2Kingaku10D"), _
                                                             Kingaku2, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.9D, 0.6D _
                                                             )

            '係数８
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25" & i & "Kbn"))
            ' Pair (1,5): the second category's column is 11D with ratio 0.5.
            .Item("Fhyo5_2Kingaku25" & i) = ShiireZeiCalc(useGyoshu1, useGyoshu5, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku25" & i), _
                                                             .Item("Fhyo5_2Kingaku7D"), _
                                                             .Item("Fhyo5_2Kingaku11D"), _
                                                             Kingaku2, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.9D, 0.5D _
                                                             )

            '係数１０
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26" & i & "Kbn"))
            ' Pair (1,6): the second category's column is 12D with ratio 0.4.
            .Item("Fhyo5_2Kingaku26" & i) = ShiireZeiCalc(useGyoshu1, useGyoshu6, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku26" & i), _
                                                             .Item("Fhyo5_2Kingaku7D"), _
                                                             .Item("Fhyo5_2Kingaku12D"), _
                                                             Kingaku2, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.9D, 0.4D _
                                                             )

            '係数７
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27" & i & "Kbn"))
            ' From here the first category is 2, so the amount switches to Kingaku3 and the
            ' first D column to 8D with ratio 0.8.
            .Item("Fhyo5_2Kingaku27" & i) = ShiireZeiCalc(useGyoshu2, useGyoshu3, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku27" & i), _
                                                             .Item("Fhyo5_2Kingaku8D"), _
                                                             .Item("Fhyo5_2Kingaku9D"), _
                                                             Kingaku3, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.8D, 0.7D _
                                                             )

            '係数１１
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28" & i & "Kbn"))
            ' Pair (2,4) uses 8D/0.8 and 10D/0.6.
            .Item("Fhyo5_2Kingaku28" & i) = ShiireZeiCalc(useGyoshu2, useGyoshu4, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku28" & i), _
                                                             .Item("Fhyo5_2Kingaku8D"), _
                                                             .Item("Fhyo5_2Kingaku10D"), _
                                                             Kingaku3, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.8D, 0.6D _
                                                             )

            '係数１３
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29" & i & "Kbn"))
            ' Pair (2,5) uses 8D/0.8 and 11D/0.5.
            .Item("Fhyo5_2Kingaku29" & i) = ShiireZeiCalc(useGyoshu2, useGyoshu5, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku29" & i), _
                                                             .Item("Fhyo5_2Kingaku8D"), _
                                                             .Item("Fhyo5_2Kingaku11D"), _
                                                             Kingaku3, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.8D, 0.5D _
                                                             )

            '係数１５
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30" & i & "Kbn"))
            ' Pair (2,6) uses 8D/0.8 and 12D/0.4.
            .Item("Fhyo5_2Kingaku30" & i) = ShiireZeiCalc(useGyoshu2, useGyoshu6, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku30" & i), _
                                                             .Item("Fhyo5_2Kingaku8D"), _
                                                             .Item("Fhyo5_2Kingaku12D"), _
                                                             Kingaku3, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.8D, 0.4D _
                                                             )

            '係数１２
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku31" & i & "Kbn"))
            ' Pairs starting with category 3 use Kingaku4, 9D and 0.7.
            .Item("Fhyo5_2Kingaku31" & i) = ShiireZeiCalc(useGyoshu3, useGyoshu4, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku31" & i), _
                                                             .Item("Fhyo5_2Kingaku9D"), _
                                                             .Item("Fhyo5_2Kingaku10D"), _
                                                             Kingaku4, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.7D, 0.6D _
                                                             )

            '係数１４
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku32" & i & "Kbn"))
            ' Pair (3,5) uses 9D/0.7 and 11D/0.5.
            .Item("Fhyo5_2Kingaku32" & i) = ShiireZeiCalc(useGyoshu3, useGyoshu5, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku32" & i), _
                                                             .Item("Fhyo5_2Kingaku9D"), _
                                                             .Item("Fhyo5_2Kingaku11D"), _
                                                             Kingaku4, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.7D, 0.5D _
                                                             )

            '係数１６
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku33" & i & "Kbn"))
            ' Pair (3,6) uses 9D/0.7 and 12D/0.4.
            .Item("Fhyo5_2Kingaku33" & i) = ShiireZeiCalc(useGyoshu3, useGyoshu6, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku33" & i), _
                                                             .Item("Fhyo5_2Kingaku9D"), _
                                                             .Item("Fhyo5_2Kingaku12D"), _
                                                             Kingaku4, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.7D, 0.4D _
                                                             )
            '係数１７
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku34" & i & "Kbn"))
            ' Pairs starting with category 4 use Kingaku5, 10D and 0.6.
            .Item("Fhyo5_2Kingaku34" & i) = ShiireZeiCalc(useGyoshu4, useGyoshu5, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku34" & i), _
                                                             .Item("Fhyo5_2Kingaku10D"), _
                                                             .Item("Fhyo5_2Kingaku11D"), _
                                                             Kingaku5, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.6D, 0.5D _
                                                             )

            '係数１８
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku35" & i & "Kbn"))
            ' Pair (4,6) uses 10D/0.6 and 12D/0.4.
            .Item("Fhyo5_2Kingaku35" & i) = ShiireZeiCalc(useGyoshu4, useGyoshu6, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku35" & i), _
                                                             .Item("Fhyo5_2Kingaku10D"), _
                                                             .Item("Fhyo5_2Kingaku12D"), _
                                                             Kingaku5, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.6D, 0.4D _
                                                             )

            '係数１9
            gr_FlagKwri = i <> "D" AndAlso Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku36" & i & "Kbn"))
            ' This is the last pair, (5,6). It uses Kingaku6, 11D with 0.5 and 12D with 0.4.
            ' Category 6 is never the first category of a pair.
            .Item("Fhyo5_2Kingaku36" & i) = ShiireZeiCalc(useGyoshu5, useGyoshu6, gr_FlagKwri, _
                                                             .Item("Fhyo5_2Kingaku36" & i), _
                                                             .Item("Fhyo5_2Kingaku11D"), _
                                                             .Item("Fhyo5_2Kingaku12D"), _
                                                             Kingaku6, _
                                                             .Item("Fhyo5_2Kingaku4" & i), _
                                                             .Item("Fhyo5_2Kingaku6D"), _
                                                             .Item("Fhyo5_2Kingaku13" & i), _
                                                             0.5D, 0.4D _
                                                             )
        End With

        ' The passed-in DataSet is changed in place and returned as the same instance. Callers
        ' that hold ds already see the new values.
        Return ds

    End Function


#End Region

End Class
