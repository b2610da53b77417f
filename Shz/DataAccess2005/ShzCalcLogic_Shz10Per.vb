' Fills the simplified-taxation 10 percent form 4-2 row from the matching form 5-2 row, then
' derives that row's own sums, differences and proportional amounts in place. Shz10PerFuhyo42Kani
' copies per-column amounts from T_Shz10PerFhyo5_2Kani and uses the client row's JigyobunruiKbn to
' choose which 5-2 column feeds the Kingaku4 cells. Any cell whose matching Kbn flag reads True is
' not recalculated, so the value already in the row is kept and still flows into later totals.
' Each later group reads cells written by earlier groups on the same row, so the order of
' assignments matters. The finished table goes through DatasetLimitCheck before the dataset is
' returned.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Partial Public Class ShzCalcLogic

#Region "Shz10PerFuhyo42Kani"
    ''' <summary>
    ''' 10パー付表4、付表5-2（簡易課税用）反映処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="ds">データセット</param>
    Public Function Shz10PerFuhyo42Kani(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

        '''''''''''''''''''''''''''''''''''
        'データセット存在チェック
        '''''''''''''''''''''''''''''''''''
        If ds.Tables.Contains("T_Shz10PerFhyo4_2Kani") = False Then
            ' With no form 4-2 table, the dataset is returned untouched. When the table is
            ' present, the code below reads Rows(0) of it and of M_CmmKomonsakiInfo and
            ' T_Shz10PerFhyo5_2Kani with no further checks, so all three tables must exist and
            ' each must have at least one row.
            Return ds
        End If

        '''''''''''''''''''''''''''''''''
        ' 10パーセント付表4_2（簡易課税)
        '''''''''''''''''''''''''''''''''
        Dim T_Shz10PerFhyo4_2KaniRow As DataRow = ds.Tables("T_Shz10PerFhyo4_2Kani").Rows(0)

        ''1.法人、事業年度情報
        Dim M_CmmKomonsakiInfoRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        ''2.10パーセント付表5_2（控除対象仕入税額の計算の経過措置に関する付表）
        Dim T_Shz10PerFhyo5_2KaniRow As DataRow = ds.Tables("T_Shz10PerFhyo5_2Kani").Rows(0)

        '▼課税基準額に対する消費税額の計算
        With T_Shz10PerFhyo4_2KaniRow
            ' The Kingaku2 cells (A, B, C and the X total) are always overwritten from 5-2
            ' Kingaku1, with no Kbn flag to keep an entered value.
            .Item("Fhyo4_2Kingaku2A") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku1A"), False)     '課税基準額の計算
            .Item("Fhyo4_2Kingaku2B") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku1B"), False)
            .Item("Fhyo4_2Kingaku2C") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku1C"), False)
            .Item("Fhyo4_2Kingaku2X") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku1X"), False)

            ' The Kingaku3 cells are likewise always overwritten, here from 5-2 Kingaku2.
            .Item("Fhyo4_2Kingaku3A") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku2A"), False)     '返還等対価に係る税額の計算
            .Item("Fhyo4_2Kingaku3B") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku2B"), False)
            .Item("Fhyo4_2Kingaku3C") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku2C"), False)
            .Item("Fhyo4_2Kingaku3X") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku2X"), False)

            ' A False flag means the cell is recalculated and a True flag keeps the stored value.
            ' JigyobunruiKbn then picks the source: when it reads False the cell takes 5-2
            ' Kingaku5A, otherwise it takes 5-2 Kingaku37A.
            If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku4AKbn")) = False Then                              '特定課税仕入れに係る消費税額の計算
                If ShzNullReplace.NBool(M_CmmKomonsakiInfoRow("JigyobunruiKbn")) = False Then               '①40％適用のとき
                    .Item("Fhyo4_2Kingaku4A") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku5A"), False)     'みなし仕入率のとき
                Else                                                                                        '②50％適用のとき
                    .Item("Fhyo4_2Kingaku4A") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku37A"), False)     'みなし仕入率のとき
                End If
            End If
            ' Column B follows the same flag test and the same Kingaku5 or Kingaku37 choice as
            ' column A.
            If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku4BKbn")) = False Then
                If ShzNullReplace.NBool(M_CmmKomonsakiInfoRow("JigyobunruiKbn")) = False Then
                    .Item("Fhyo4_2Kingaku4B") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku5B"), False)     'みなし仕入率のとき
                Else
                    .Item("Fhyo4_2Kingaku4B") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku37B"), False)     'みなし仕入率のとき
                End If
            End If
            ' Column C follows the same flag test and the same source choice as columns A and B.
            If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku4CKbn")) = False Then
                If ShzNullReplace.NBool(M_CmmKomonsakiInfoRow("JigyobunruiKbn")) = False Then
                    .Item("Fhyo4_2Kingaku4C") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku5C"), False)     'みなし仕入率のとき
                Else
                    .Item("Fhyo4_2Kingaku4C") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku37C"), False)     'みなし仕入率のとき
                End If
            End If
            ' 4X is copied straight from 5-2 only when none of the three columns is flagged. If
            ' any column keeps an entered value, 4X becomes 4A + 4B + 4C so the total includes
            ' that kept value. For example, 4A = 100 (kept), 4B = 200 and 4C = 0 give 4X = 300.
            If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku4AKbn")) = False AndAlso _
                ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku4BKbn")) = False AndAlso _
                ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku4CKbn")) = False Then
                If ShzNullReplace.NBool(M_CmmKomonsakiInfoRow("JigyobunruiKbn")) = False Then
                    .Item("Fhyo4_2Kingaku4X") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku5X"), False)   'みなし仕入率のとき
                Else
                    .Item("Fhyo4_2Kingaku4X") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku37X"), False)   'みなし仕入率のとき
                End If
            Else
                .Item("Fhyo4_2Kingaku4X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku4A"), False) +
                                            ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku4B"), False) +
                                            ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku4C"), False)
            End If

            '▼貸倒れに係る消費税額の計算
            If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku5AKbn")) = False Then
                'みなし仕入率のとき
                .Item("Fhyo4_2Kingaku5A") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku3A"), False)
            End If
            ' The bad-debt cells copy 5-2 Kingaku3 per column unless flagged. 5X is always rebuilt
            ' from the three columns afterwards.
            If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku5BKbn")) = False Then
                'みなし仕入率のとき
                .Item("Fhyo4_2Kingaku5B") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku3B"), False)
            End If
            If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku5CKbn")) = False Then
                'みなし仕入率のとき
                .Item("Fhyo4_2Kingaku5C") = ShzNullReplace.NDec(T_Shz10PerFhyo5_2KaniRow("Fhyo5_2Kingaku3C"), False)
            End If
            .Item("Fhyo4_2Kingaku5X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku5A"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku5B"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku5C"), False)

            ' Nothing in this method writes 6A to 6C, so 6X sums whatever those cells already
            ' hold.
            .Item("Fhyo4_2Kingaku6X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku6A"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku6B"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku6C"), False)

            ' Each Kingaku7 cell is the sum of Kingaku4, 5 and 6 in its own column, so the 4, 5
            ' and 6 groups must be final before this point.
            .Item("Fhyo4_2Kingaku7A") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku4A"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku5A"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku6A"), False)

            .Item("Fhyo4_2Kingaku7B") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku4B"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku5B"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku6B"), False)

            .Item("Fhyo4_2Kingaku7C") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku4C"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku5C"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku6C"), False)

            ' 7X sums the X totals, not 7A to 7C. It therefore matches 7A + 7B + 7C only when each
            ' of the 4X, 5X and 6X cells equals the sum of its columns.
            .Item("Fhyo4_2Kingaku7X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku4X"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku5X"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku6X"), False)

            '課税標準額に対する消費税額の計算
            .Item("Fhyo4_2Kingaku8A") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku7A"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku2A"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku3A"), False)
            ' Each Kingaku8 cell is Kingaku7 minus Kingaku2 minus Kingaku3, floored at zero. For
            ' example, 7A = 100, 2A = 300 and 3A = 0 give -200, which is stored as 0.
            If ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku8A"), False) < 0 Then
                .Item("Fhyo4_2Kingaku8A") = 0D
            End If
            .Item("Fhyo4_2Kingaku8B") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku7B"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku2B"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku3B"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku8B"), False) < 0 Then
                .Item("Fhyo4_2Kingaku8B") = 0D
            End If
            .Item("Fhyo4_2Kingaku8C") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku7C"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku2C"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku3C"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku8C"), False) < 0 Then
                .Item("Fhyo4_2Kingaku8C") = 0D
            End If
            .Item("Fhyo4_2Kingaku8X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku7X"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku2X"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku3X"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku8X"), False) < 0 Then
                .Item("Fhyo4_2Kingaku8X") = 0D
            End If

            ' Each Kingaku9 cell is the reverse difference, Kingaku2 plus Kingaku3 minus Kingaku7,
            ' also floored at zero. At most one of Kingaku8 and Kingaku9 in a column is positive.
            ' With the numbers above, 9A = 300 + 0 - 100 = 200 while 8A = 0.
            .Item("Fhyo4_2Kingaku9A") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku2A"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku3A"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku7A"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku9A"), False) < 0 Then
                .Item("Fhyo4_2Kingaku9A") = 0D
            End If
            .Item("Fhyo4_2Kingaku9B") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku2B"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku3B"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku7B"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku9B"), False) < 0 Then
                .Item("Fhyo4_2Kingaku9B") = 0D
            End If
            .Item("Fhyo4_2Kingaku9C") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku2C"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku3C"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku7C"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku9C"), False) < 0 Then
                .Item("Fhyo4_2Kingaku9C") = 0D
            End If
            .Item("Fhyo4_2Kingaku9X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku2X"), False) +
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku3X"), False) -
                                        ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku7X"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku9X"), False) < 0 Then
                .Item("Fhyo4_2Kingaku9X") = 0D
            End If

            '納付（還付）税額の計算
            If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku11BKbn")) = False Then
                ' Column B works through four flag combinations. With neither flag set, 11B takes
                ' 8B and 12B takes 9B. With only 12BKbn set, 11B becomes 0 and 12B keeps its
                ' stored value. With only 11BKbn set, 12B becomes 0 and 11B is kept. With both
                ' set, nothing changes. Column A gets no 11 or 12 cells.
                If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku12BKbn")) = False Then
                    .Item("Fhyo4_2Kingaku11B") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku8B"), False)
                    .Item("Fhyo4_2Kingaku12B") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku9B"), False)
                Else
                    .Item("Fhyo4_2Kingaku11B") = 0D
                End If
            ElseIf ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku12BKbn")) = False Then
                .Item("Fhyo4_2Kingaku12B") = 0D
            End If
            ' Column C uses the same four flag combinations as column B, written as nested If
            ' blocks instead of ElseIf.
            If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku11CKbn")) = False Then
                If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku12CKbn")) = False Then
                    .Item("Fhyo4_2Kingaku11C") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku8C"), False)
                    .Item("Fhyo4_2Kingaku12C") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku9C"), False)
                Else
                    .Item("Fhyo4_2Kingaku11C") = 0D
                End If
            Else
                If ShzNullReplace.NBool(.Item("Fhyo4_2Kingaku12CKbn")) = False Then
                    .Item("Fhyo4_2Kingaku12C") = 0D
                End If
            End If

            ' The 11X and 12X totals add only columns B and C, because column A has no cells in
            ' this group.
            .Item("Fhyo4_2Kingaku11X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku11B"), False) +
                                         ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku11C"), False)

            .Item("Fhyo4_2Kingaku12X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku12B"), False) +
                                         ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku12C"), False)

            ' Each Kingaku13 cell is Kingaku12 minus Kingaku11 and is not floored, so it can be
            ' negative. For example, 11B = 500 and 12B = 0 give 13B = -500.
            .Item("Fhyo4_2Kingaku13B") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku12B"), False) -
                                         ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku11B"), False)
            .Item("Fhyo4_2Kingaku13C") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku12C"), False) -
                                         ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku11C"), False)
            .Item("Fhyo4_2Kingaku13X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku12X"), False) -
                                         ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku11X"), False)

            ' 14B is 11B × 25 / 100 passed to Math.RoundDown with 0 digits. 14C applies 17 / 63 to
            ' 11C in the same way. For example, 11B = 1,000 gives 250 and 11C = 630 gives 170.
            .Item("Fhyo4_2Kingaku14B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku11B"), False) * 25 / 100, 0)
            .Item("Fhyo4_2Kingaku14C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku11C"), False) * 17 / 63, 0)
            .Item("Fhyo4_2Kingaku14X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku14B"), False) +
                                         ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku14C"), False)

            ' The Kingaku15 cells apply the same fractions to Kingaku12, and each X total is the
            ' sum of the already rounded B and C values.
            .Item("Fhyo4_2Kingaku15B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku12B"), False) * 25 / 100, 0)
            .Item("Fhyo4_2Kingaku15C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku12C"), False) * 17 / 63, 0)
            .Item("Fhyo4_2Kingaku15X") = ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku15B"), False) +
                                         ShzNullReplace.NDec(.Item("Fhyo4_2Kingaku15C"), False)

        End With


        ''''''''''''''''''''''''''''''''''''''''''''
        ' 数値項目の桁数チェック
        ''''''''''''''''''''''''''''''''''''''''''''
        ds = DatasetLimitCheck(ds, "T_Shz10PerFhyo4_2Kani", 99999999999999D, -99999999999999D)


        ' The caller receives the dataset returned by DatasetLimitCheck. That call is given the
        ' form 4-2 table name and the bounds 99,999,999,999,999 and -99,999,999,999,999, and it
        ' runs only after every computed cell has been written.
        Return ds

    End Function

#End Region

End Class
