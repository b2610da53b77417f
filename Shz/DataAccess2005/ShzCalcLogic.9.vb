' Fills in the general-use first consumption tax schedule in place, inside the supplied DataSet,
' and returns it. The method reads the first row of the schedule table, the schedule 2-2 table,
' the return table and the client master, and optionally a taxable sales summary. It writes
' amounts into the schedule row column by column: A for 3%, B for 4%, C for 6.3% and D for totals.
' The steps must stay in order, because each later item reads cells that earlier statements have
' just overwritten.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports System.Data
Partial Public Class ShzCalcLogic

#Region "消費税"

    ''' <summary>計算処理01(消費税第１表(一般用))</summary>
    Public Function Shz8PerFuhyo1(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Only row 0 of each table is used. A missing table makes Tables() return Nothing and an
        ' empty table makes Rows(0) throw, so both lead to an exception before any value is
        ' written.
        Dim Fhyo1Row As DataRow = ds.Tables("T_Shz8perFhyo1Ippan").Rows(0) '消費税第一表(一般用)
        Dim Fhyo2_2Row As DataRow = ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0) '消費税第二表の二(一般用)
        Dim ShinkokushoRow As DataRow = ds.Tables("T_Shz8perShinkokushoIppan").Rows(0) '消費税申告書(一般用)
        Dim CmmKomonsakiInfoRow As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0) '顧問先マスタ

        ' This stays Nothing unless the client is a corporation and the sales summary table
        ' exists. It is only read inside that branch.
        Dim KazeiUriageRow As DataRow = Nothing '消費税 課税売上金額の集計(一般用)
        With Fhyo1Row
            ''----------------------------------------------------------------------------------------
            ''1. 課税標準額
            ''----------------------------------------------------------------------------------------
            If ShzNullReplace.NBool(CmmKomonsakiInfoRow("HojinKojinKbn")) Then '法人のとき
                ' The sales summary table is optional. Without it, or for a non-corporate client,
                ' 1B and 1C keep whatever is already stored in the row.
                If ds.Tables.Contains("T_Shz8perKazeiUriage") Then '消費税課税売上金額の集計(一般用)がある場合
                    KazeiUriageRow = ds.Tables("T_Shz8perKazeiUriage").Rows(0)
                    'A)4%適用分
                    If ShzNullReplace.NBool(.Item("Fhyo1Kingaku1BKbn")) = False Then
                        ' Each Kbn flag guards its amount the same way throughout the method. When
                        ' the flag reads False the amount is recalculated, and when it reads True
                        ' the stored value is kept.
                        .Item("Fhyo1Kingaku1B") = ShzNullReplace.NDec(KazeiUriageRow("KazeiUriageKingaku14")) 'Fhyo1Kingaku1BKbn=0のとき
                    End If
                    'B)6.3%適用分
                    If ShzNullReplace.NBool(.Item("Fhyo1Kingaku1CKbn")) = False Then
                        .Item("Fhyo1Kingaku1C") = ShzNullReplace.NDec(KazeiUriageRow("KazeiUriageKingaku15")) 'Fhyo1Kingaku1CKbn=0のとき
                    End If
                End If
            End If
            '----------------------------------------------------------------------------------------
            '3. 課税売上げに係る対価の返還等の金額に係る税額
            'Fhyo2_2Kingaku21A + Fhyo2_2Kingaku22A
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku3AKbn")) = False Then
                ' Item 3 in each rate column is the sum of items 21 and 22 from the schedule 2-2
                ' row for the same column.
                .Item("Fhyo1Kingaku3A") = ShzNullReplace.NDec(Fhyo2_2Row("Fhyo2_2Kingaku21A")) + ShzNullReplace.NDec(Fhyo2_2Row("Fhyo2_2Kingaku22A"))
            End If
            'Fhyo2_2Kingaku21B + Fhyo2_2Kingaku22B
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku3BKbn")) = False Then
                .Item("Fhyo1Kingaku3B") = ShzNullReplace.NDec(Fhyo2_2Row("Fhyo2_2Kingaku21B")) + ShzNullReplace.NDec(Fhyo2_2Row("Fhyo2_2Kingaku22B"))
            End If
            'Fhyo2_2Kingaku21C + Fhyo2_2Kingaku22C
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku3CKbn")) = False Then
                .Item("Fhyo1Kingaku3C") = ShzNullReplace.NDec(Fhyo2_2Row("Fhyo2_2Kingaku21C")) + ShzNullReplace.NDec(Fhyo2_2Row("Fhyo2_2Kingaku22C"))

            End If
            '----------------------------------------------------------------------------------------
            '4. 特定課税仕入れに係る対価の返還等の金額に係る税額
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku4AKbn")) = False Then
                ' Item 4 in each rate column is copied from item 20 of the schedule 2-2 row,
                ' unless its flag keeps the stored value.
                .Item("Fhyo1Kingaku4A") = ShzNullReplace.NDec(Fhyo2_2Row("Fhyo2_2Kingaku20A"))
            End If
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku4BKbn")) = False Then
                .Item("Fhyo1Kingaku4B") = ShzNullReplace.NDec(Fhyo2_2Row("Fhyo2_2Kingaku20B"))
            End If
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku4CKbn")) = False Then
                .Item("Fhyo1Kingaku4C") = ShzNullReplace.NDec(Fhyo2_2Row("Fhyo2_2Kingaku20C"))
            End If
            '----------------------------------------------------------------------------------------
            '①　3％適用分
            .Item("Fhyo1Kingaku1A") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo1Kingaku1A")), -3)
            '①　4％適用分
            .Item("Fhyo1Kingaku1B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo1Kingaku1B")), -3)
            '①　6.3％適用分
            .Item("Fhyo1Kingaku1C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo1Kingaku1C")), -3)
            '①　合計
            .Item("Fhyo1Kingaku1D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku1A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku1B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku1C"))

            '②　3％適用分(×3/100)
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku2AKbn")) = False Then
                ' By this point items 1A to 1C have already been cut to thousands, including any
                ' values kept by a flag. Tax is then taken on the cut amount and truncated to
                ' whole units. For example, 1C = 10,000,000 gives 2C = 630,000.
                .Item("Fhyo1Kingaku2A") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo1Kingaku1A")) * 3) / 100, 0)
            End If
            '②　4％適用分(×4/100)
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku2BKbn")) = False Then
                .Item("Fhyo1Kingaku2B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo1Kingaku1B")) * 4 / 100, 0)
            End If
            '②　6.3％適用分(×6.3/100)
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku2CKbn")) = False Then
                .Item("Fhyo1Kingaku2C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo1Kingaku1C")) * 6.3D / 100, 0)
            End If
            '②　合計
            .Item("Fhyo1Kingaku2D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku2A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku2B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku2C"))

            '③　合計
            .Item("Fhyo1Kingaku3D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku3A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku3B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku3C"))

            '④　合計
            .Item("Fhyo1Kingaku4D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku4A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku4B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku4C"))

            '⑤　合計
            .Item("Fhyo1Kingaku5D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku5A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku5B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku5C"))

            '⑥　合計
            .Item("Fhyo1Kingaku6D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku6A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku6B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku6C"))

            '⑦＝④+⑤+⑥
            .Item("Fhyo1Kingaku7A") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku4A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku5A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku6A"))
            ' Items 5 and 6 are never calculated in this method. Their stored values feed item 7
            ' and the 5D and 6D totals as they are.
            .Item("Fhyo1Kingaku7B") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku4B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku5B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku6B"))
            .Item("Fhyo1Kingaku7C") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku4C")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku5C")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku6C"))
            .Item("Fhyo1Kingaku7D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku7A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku7B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku7C"))

            '⑧＝⑦-②-③　3％適用分
            .Item("Fhyo1Kingaku8A") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku7A")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku2A")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku3A"))
            ' Items 8 and 9 are the two signs of the same difference. When 7A = 50, 2A = 30 and 3A
            ' = 10, item 8A is 10 and item 9A is clamped to 0. When 7A = 20 instead, 8A is clamped
            ' to 0 and 9A is 20. At most one of the two is nonzero in each column.
            If ShzNullReplace.NDec(.Item("Fhyo1Kingaku8A")) < 0 Then .Item("Fhyo1Kingaku8A") = 0D

            '⑧＝⑦-②-③　4％適用分
            .Item("Fhyo1Kingaku8B") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku7B")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku2B")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku3B"))
            If ShzNullReplace.NDec(.Item("Fhyo1Kingaku8B")) < 0 Then .Item("Fhyo1Kingaku8B") = 0D

            '⑧＝⑦-②-③　6.3％適用分
            .Item("Fhyo1Kingaku8C") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku7C")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku2C")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku3C"))
            If ShzNullReplace.NDec(.Item("Fhyo1Kingaku8C")) < 0 Then .Item("Fhyo1Kingaku8C") = 0D

            '⑧　合計
            .Item("Fhyo1Kingaku8D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku8A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku8B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku8C"))

            '⑨＝②+③-⑦　3％適用分
            .Item("Fhyo1Kingaku9A") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku2A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku3A")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku7A"))
            ' This mirrors the clamp on item 8. A shortfall of item 7 against items 2 + 3 lands
            ' here rather than in item 8.
            If ShzNullReplace.NDec(.Item("Fhyo1Kingaku9A")) < 0 Then .Item("Fhyo1Kingaku9A") = 0D

            '⑨＝②+③-⑦　4％適用分
            .Item("Fhyo1Kingaku9B") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku2B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku3B")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku7B"))
            If ShzNullReplace.NDec(.Item("Fhyo1Kingaku9B")) < 0 Then .Item("Fhyo1Kingaku9B") = 0D

            '⑨＝②+③-⑦　6.3％適用分
            .Item("Fhyo1Kingaku9C") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku2C")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku3C")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku7C"))
            If ShzNullReplace.NDec(.Item("Fhyo1Kingaku9C")) < 0 Then .Item("Fhyo1Kingaku9C") = 0D

            '⑨　合計
            .Item("Fhyo1Kingaku9D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku9A")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku9B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku9C"))
            '⑩＝⑨-⑧
            .Item("Fhyo1Kingaku10D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku9D")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku8D"))
            '4％適用分
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku11BKbn")) = False Then
                ' Item 11B is first set to 8B. If the 12B flag is set, 11B is then reset to 0 and
                ' 12B keeps its stored value. Otherwise 12B becomes 9B.
                .Item("Fhyo1Kingaku11B") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku8B"))
                If ShzNullReplace.NBool(.Item("Fhyo1Kingaku12BKbn")) = False Then
                    .Item("Fhyo1Kingaku12B") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku9B"))
                Else
                    ' This zeroes the 11B value copied just above. The net result is that a kept
                    ' 12B always comes with 11B = 0.
                    .Item("Fhyo1Kingaku11B") = 0D
                End If
            Else
                ' With the 11B flag set, 11B keeps its stored value. 12B is zeroed unless its own
                ' flag also keeps it.
                If ShzNullReplace.NBool(.Item("Fhyo1Kingaku12BKbn")) = False Then
                    .Item("Fhyo1Kingaku12B") = 0D
                End If
            End If
            '6.3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo1Kingaku11CKbn")) = False Then
                ' The 6.3% column uses the same branch structure as the 4% column, with 8C and 9C
                ' as the sources.
                .Item("Fhyo1Kingaku11C") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku8C"))
                If ShzNullReplace.NBool(.Item("Fhyo1Kingaku12CKbn")) = False Then
                    .Item("Fhyo1Kingaku12C") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku9C"))
                Else
                    .Item("Fhyo1Kingaku11C") = 0D
                End If
            Else
                If ShzNullReplace.NBool(.Item("Fhyo1Kingaku12CKbn")) = False Then
                    .Item("Fhyo1Kingaku12C") = 0D
                End If
            End If
            '合計
            .Item("Fhyo1Kingaku11D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku11B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku11C"))
            ' Column A has no item 11 or 12, so the D totals add only the B and C columns.
            .Item("Fhyo1Kingaku12D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku12B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku12C"))
            ' Item 13D is 12D less 11D. For example, 12D = 500,000 and 11D = 200,000 give 300,000.
            ' It turns negative when 11D is the larger figure, which stays allowed unless the
            ' return type below clamps it.
            .Item("Fhyo1Kingaku13D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku12D")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku11D"))

            '地方消費税額 還付額　4％適用分(×25/100)
            .Item("Fhyo1Kingaku14B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo1Kingaku11B")) * 25 / 100, 0)
            '地方消費税額 還付額　6.3％適用分(×17/63)
            .Item("Fhyo1Kingaku14C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo1Kingaku11C")) * 17 / 63, 0)
            '合計
            .Item("Fhyo1Kingaku14D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku14B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku14C"))
            '地方消費税額 納付税額　4％適用分(×25/100)
            .Item("Fhyo1Kingaku15B") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo1Kingaku12B")) * 25 / 100, 0)
            '地方消費税額 納付税額　6.3％適用分(×17/63)
            .Item("Fhyo1Kingaku15C") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo1Kingaku12C")) * 17 / 63, 0)
            '合計
            .Item("Fhyo1Kingaku15D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku15B")) + ShzNullReplace.NDec(.Item("Fhyo1Kingaku15C"))
            '差引地方消費税額
            .Item("Fhyo1Kingaku16D") = ShzNullReplace.NDec(.Item("Fhyo1Kingaku15D")) - ShzNullReplace.NDec(.Item("Fhyo1Kingaku14D"))
            '修正申告書
            If ShzNullReplace.NStr(ShinkokushoRow("ShinkokushoKbn")) = "2" Or ShzNullReplace.NStr(ShinkokushoRow("ShinkokushoKbn")) = "4" Then

                If ShzNullReplace.NDec(.Item("Fhyo1Kingaku10D")) < 0 Then .Item("Fhyo1Kingaku10D") = 0
                If ShzNullReplace.NDec(.Item("Fhyo1Kingaku13D")) < 0 Then .Item("Fhyo1Kingaku13D") = 0
                If ShzNullReplace.NDec(.Item("Fhyo1Kingaku16D")) < 0 Then .Item("Fhyo1Kingaku16D") = 0
            End If
        End With
        ' The whole DataSet is passed with this schedule's table name and the bounds
        ' ±99,999,999,999,999. The returned DataSet replaces ds, so the caller receives whatever
        ' DatasetLimitCheck hands back.
        ds = DatasetLimitCheck(ds, "T_Shz8perFhyo1Ippan",
                               99999999999999D,
                               -99999999999999D)
        ' The same DataSet object that came in is the one modified above. Callers holding the
        ' original reference therefore also see the new amounts, unless DatasetLimitCheck returns
        ' a different instance.
        Return ds

    End Function

#End Region

End Class
