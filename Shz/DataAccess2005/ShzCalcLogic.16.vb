' Fills the one return row of T_Shz8perShinkokushoIppan from the first row of the annex tables and
' recalculates its refund and payable amounts for national and local consumption tax. Any amount
' whose matching ...Kbn flag is true keeps its stored value, and otherwise it is recomputed. When
' FuhyoYoshikiKbn is "1", the base amounts are copied from Fhyo1 and Fhyo2_2 (column D). Otherwise
' they come from Fhyo2, with the tax at 6.3% of IppanKingaku1. ShinkokushoKbn then zeroes the
' lines that do not apply to each return kind, and DatasetLimitCheck runs last, before the dataset
' is returned.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region " 8% 処理"

    ''' <summary>
    ''' 8％集計及び計算処理　申告書（一般）編集
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="ds"></param>
    ''' <remarks></remarks>
    Public Function Shz8PerShinkokushoIppan(
                    ByVal userContext As UserContextData,
                    ByVal ds As DataSet) As DataSet

        ' Only the first row of each table is read or written, so every table named here must
        ' already hold at least one row, or the indexer throws.
        Dim r2005_272Ippan As DataRow = ds.Tables("T_Shz8perShinkokushoIppan").Rows(0)
        Dim r2005_272Kazei8perFhyo1Ippan As DataRow = ds.Tables("T_Shz8perFhyo1Ippan").Rows(0)
        Dim r2005_272Kazei8perFhyo2Ippan As DataRow = ds.Tables("T_Shz8perFhyo2Ippan").Rows(0)
        Dim r2005_272Kazei8perFhyo2_2Ippan As DataRow = ds.Tables("T_Shz8perFhyo2_2Ippan").Rows(0)
        Dim rShzBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        Dim rKomonsakiInfo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        ' Set and used only in the FuhyoYoshikiKbn "1" branch, where it decides whether both local
        ' tax amounts are cleared.
        Dim ChihoShohizei4PKingakuASum As Decimal
        ' Assigned only when T_ShzV272KazeiUriage exists and IppanKingaku1 is not locked, so it is
        ' never read otherwise.
        Dim rShzV272KazeiUriage As DataRow


        With r2005_272Ippan

            ' Any value other than the strings "1" to "4" becomes "1". Every later test compares
            ' only against these four values, so each row then falls into one of the cases.
            If NStr(.Item("ShinkokushoKbn")) <> "1" And
                NStr(.Item("ShinkokushoKbn")) <> "2" And
                NStr(.Item("ShinkokushoKbn")) <> "3" And
                NStr(.Item("ShinkokushoKbn")) <> "4" Then
                .Item("ShinkokushoKbn") = "1"
            End If

            ' Interim period dates are kept only for kinds "2" and "4" and are cleared for every
            ' other kind.
            If NStr(.Item("ShinkokushoKbn")) <> "2" And
                NStr(.Item("ShinkokushoKbn")) <> "4" Then
                .Item("FromChukanShinkokuKikan") = System.DBNull.Value
                .Item("ToChukanShinkokuKikan") = System.DBNull.Value
            End If

            '課税期間（自）（至）
            If .Item("FromKazeiKikan") Is DBNull.Value Then
                ' Empty taxable period dates default to the client's fiscal year from the user
                ' context. Values already stored are never replaced.
                .Item("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
            End If
            If .Item("ToKazeiKikan") Is DBNull.Value Then
                .Item("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
            End If

            If NStr(rShzBase("FuhyoYoshikiKbn")) = "1" Then

                '旧様式
                If Not NBool(.Item("IppanKingaku1Kbn")) Then
                    .Item("IppanKingaku1") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku1D"))
                End If
                If Not NBool(.Item("IppanKingaku2Kbn")) Then
                    .Item("IppanKingaku2") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku2D"))
                End If
                If Not NBool(.Item("IppanKingaku3Kbn")) Then
                    .Item("IppanKingaku3") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku3D"))
                End If
                If Not NBool(.Item("IppanKingaku4Kbn")) Then
                    .Item("IppanKingaku4") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku4D"))
                End If
                If Not NBool(.Item("IppanKingaku5Kbn")) Then
                    .Item("IppanKingaku5") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku5D"))
                End If
                If Not NBool(.Item("IppanKingaku6Kbn")) Then
                    .Item("IppanKingaku6") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku6D"))
                End If
                If Not NBool(.Item("IppanKingaku15Kbn")) Then
                    .Item("IppanKingaku15") = NDec(r2005_272Kazei8perFhyo2_2Ippan.Item("Fhyo2_2Kingaku4D"))
                End If
                If Not NBool(.Item("IppanKingaku16Kbn")) Then
                    .Item("IppanKingaku16") = NDec(r2005_272Kazei8perFhyo2_2Ippan.Item("Fhyo2_2Kingaku7D"))
                End If
                If Not NBool(.Item("IppanKingaku17Kbn")) Then
                    ' Example: Fhyo1Kingaku13D = -5000 gives 17 = 5000, and 18 = 0 unless 18 is
                    ' locked, in which case 17 is reset to 0. A zero or positive value sets 17 to
                    ' 0 and puts the value, rounded down at digit -2, into 18 if 18 is unlocked.
                    If NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku13D")) < 0 Then '負数の場合
                        .Item("IppanKingaku17") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku13D")) * -1
                        If Not NBool(.Item("IppanKingaku18kbn")) Then
                            .Item("IppanKingaku18") = 0
                        Else
                            .Item("IppanKingaku17") = 0
                        End If
                    ElseIf NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku13D")) >= 0 Then
                        .Item("IppanKingaku17") = 0
                        If Not NBool(.Item("IppanKingaku18kbn")) Then
                            .Item("IppanKingaku18") = Math.RoundDown(NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku13D")), -2)
                        End If
                    End If
                Else
                    ' When 17 is locked, 18 is cleared unless it is locked too.
                    If Not NBool(.Item("IppanKingaku18Kbn")) Then
                        .Item("IppanKingaku18") = 0
                    End If
                End If

                If Not NBool(.Item("IppanKingaku17Kbn")) Then
                    If NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku16D")) < 0 Then
                        .Item("IppanKingaku19") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku16D")) * -1
                        If Not NBool(.Item("IppanKingaku18Kbn")) Then
                            .Item("IppanKingaku20") = 0
                        Else
                            .Item("IppanKingaku19") = 0
                            .Item("IppanKingaku20") = Math.RoundDown(NDec(.Item("IppanKingaku18")) * 17 / 63, -2)
                        End If
                    Else
                        .Item("IppanKingaku19") = 0
                        If Not NBool(.Item("IppanKingaku18Kbn")) Then
                            .Item("IppanKingaku20") = Math.RoundDown(NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku16D")), -2)
                        Else
                            .Item("IppanKingaku20") = Math.RoundDown(NDec(.Item("IppanKingaku18")) * 17 / 63, -2)
                        End If
                    End If
                Else
                    ' With 17 locked, 19 is 17/63 of 17 rounded down at digit 0, while 20 is
                    ' either zero or 17/63 of 18 rounded down at digit -2.
                    .Item("IppanKingaku19") = Math.RoundDown(NDec(.Item("IppanKingaku17")) * 17 / 63, 0)
                    If Not NBool(.Item("IppanKingaku18Kbn")) Then
                        .Item("IppanKingaku20") = 0
                    Else
                        .Item("IppanKingaku20") = Math.RoundDown(NDec(.Item("IppanKingaku18")) * 17 / 63, -2)
                    End If
                End If

                ' Dividing by 1000 before rounding down at digit 0 keeps whole thousands, for
                ' example 12,345,678 becomes 12,345.
                If Not NBool(.Item("KazeiHyojun3PKingakuKbn")) Then
                    .Item("KazeiHyojun3PKingaku") = Math.RoundDown(NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku1A")) / 1000, 0)
                End If
                If Not NBool(.Item("KazeiHyojun4PKingakuKbn")) Then
                    .Item("KazeiHyojun4PKingaku") = Math.RoundDown(NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku1B")) / 1000, 0)
                End If
                If Not NBool(.Item("KazeiHyojun6_3PKingakuKbn")) Then
                    .Item("KazeiHyojun6_3PKingaku") = Math.RoundDown(NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku1C")) / 1000, 0)
                End If

                If Not NBool(.Item("Shohizei3PKingakuKbn")) Then
                    .Item("Shohizei3PKingaku") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku2A"))
                End If
                If Not NBool(.Item("Shohizei4PKingakuKbn")) Then
                    .Item("Shohizei4PKingaku") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku2B"))
                End If
                If Not NBool(.Item("Shohizei6_3PKingakuKbn")) Then
                    .Item("Shohizei6_3PKingaku") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku2C"))
                End If

                '地方消費税
                If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
                    .Item("ChihoShohizei4PKingaku") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku12B")) - NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku11B"))
                End If

                If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
                    .Item("ChihoShohizei6_3PKingaku") = NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku12C")) - NDec(r2005_272Kazei8perFhyo1Ippan.Item("Fhyo1Kingaku11C"))
                End If

                ChihoShohizei4PKingakuASum = NDec(.Item("ChihoShohizei4PKingaku")) + NDec(.Item("ChihoShohizei6_3PKingaku"))

                ' For interim kinds "2" and "4", a combined local tax of zero or less clears both
                ' amounts, each only if it is unlocked.
                If (NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4") And
                    ChihoShohizei4PKingakuASum <= 0 Then
                    If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
                        .Item("ChihoShohizei4PKingaku") = 0
                    End If
                    If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
                        .Item("ChihoShohizei6_3PKingaku") = 0
                    End If
                End If

            Else

                ' In the other format, IppanKingaku1 is only filled for rows whose HojinKojinKbn
                ' is true and only when T_ShzV272KazeiUriage is present. In every other case it
                ' keeps its stored value.
                If NBool(rKomonsakiInfo("HojinKojinKbn")) Then
                    '法人用
                    If ds.Tables.Contains("T_ShzV272KazeiUriage") Then
                        If Not NBool(.Item("IppanKingaku1Kbn")) Then
                            rShzV272KazeiUriage = ds.Tables("T_ShzV272KazeiUriage").Rows(0)
                            .Item("IppanKingaku1") = NDec(rShzV272KazeiUriage.Item("KazeiUriageKingaku17"))
                        End If
                    End If
                End If

            End If
            .Item("IppanKingaku1") = Math.RoundDown(NDec(.Item("IppanKingaku1")), -3)

            If NStr(rShzBase("FuhyoYoshikiKbn")) <> "1" Then
                If Not NBool(.Item("IppanKingaku2Kbn")) Then
                    ' Tax at 6.3% of the rounded base, for example 1,000,000 * 6.3 / 100 = 63,000.
                    .Item("IppanKingaku2") = Math.RoundDown(NDec(.Item("IppanKingaku1")) * 6.3D / 100, 0)
                End If
                If Not NBool(.Item("IppanKingaku3Kbn")) Then
                    .Item("IppanKingaku3") = NDec(r2005_272Kazei8perFhyo2Ippan.Item("Fhyo2Kingaku21")) + NDec(r2005_272Kazei8perFhyo2Ippan.Item("Fhyo2Kingaku22"))
                End If
                If Not NBool(.Item("IppanKingaku4Kbn")) Then
                    .Item("IppanKingaku4") = NDec(r2005_272Kazei8perFhyo2Ippan.Item("Fhyo2Kingaku20"))
                End If
            End If
            .Item("IppanKingaku7") = NDec(.Item("IppanKingaku4")) + NDec(.Item("IppanKingaku5")) + NDec(.Item("IppanKingaku6"))
            '控除不足還付税額(2)　マイナスの場合の計算
            If NDec(.Item("IppanKingaku2")) + NDec(.Item("IppanKingaku3")) - NDec(.Item("IppanKingaku7")) < 0 Then
                ' Example: 2 = 63,000, 3 = 0 and 7 = 80,000 give 8 = 17,000 and 9 = 0. Otherwise 9
                ' holds the difference rounded down at digit -2, and 8 is zero.
                .Item("IppanKingaku8") = NDec(.Item("IppanKingaku7")) - NDec(.Item("IppanKingaku2")) - NDec(.Item("IppanKingaku3"))
                .Item("IppanKingaku9") = 0
            Else
                .Item("IppanKingaku8") = 0
                .Item("IppanKingaku9") = Math.RoundDown(NDec(.Item("IppanKingaku2")) + NDec(.Item("IppanKingaku3")) - NDec(.Item("IppanKingaku7")), -2)
            End If

            If NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku8") = 0
            End If

            .Item("IppanKingaku10") = Math.RoundDown(NDec(.Item("IppanKingaku10")), -2)

            If NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku10") = 0
            End If

            ' The difference 9 minus 10 goes to 11 when it is zero or more, and its opposite goes
            ' to 12 otherwise, so at most one of them is non-zero.
            If NDec(.Item("IppanKingaku9")) - NDec(.Item("IppanKingaku10")) >= 0 Then
                .Item("IppanKingaku11") = Math.RoundDown(NDec(.Item("IppanKingaku9")) - NDec(.Item("IppanKingaku10")), -2)
                .Item("IppanKingaku12") = 0
            Else
                .Item("IppanKingaku11") = 0
                .Item("IppanKingaku12") = Math.RoundDown(NDec(.Item("IppanKingaku10")) - NDec(.Item("IppanKingaku9")), -2)
            End If

            If NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku12") = 0
            End If

            .Item("IppanKingaku14") = Math.RoundDown(NDec(.Item("IppanKingaku8")) * -1 + NDec(.Item("IppanKingaku11")) - NDec(.Item("IppanKingaku12")) - NDec(.Item("IppanKingaku13")), -2)

            If NStr(.Item("ShinkokushoKbn")) = "1" Or _
               NStr(.Item("ShinkokushoKbn")) = "2" Then
                .Item("IppanKingaku13") = 0
                .Item("IppanKingaku14") = 0
            End If

            If NStr(.Item("ShinkokushoKbn")) = "4" Then
                If NDec(.Item("IppanKingaku14")) < 0 Then
                    .Item("IppanKingaku14") = 0
                End If
            End If

            ' In the other format, 17 and 18 copy 8 and 9 only when both are unlocked. If either
            ' one is locked, the unlocked one is zeroed instead.
            If NStr(rShzBase("FuhyoYoshikiKbn")) <> "1" Then
                If Not NBool(.Item("IppanKingaku15Kbn")) Then
                    .Item("IppanKingaku15") = NDec(r2005_272Kazei8perFhyo2Ippan.Item("Fhyo2Kingaku4"))
                End If
                If Not NBool(.Item("IppanKingaku16Kbn")) Then
                    .Item("IppanKingaku16") = NDec(r2005_272Kazei8perFhyo2Ippan.Item("Fhyo2Kingaku7"))
                End If

                If Not NBool(.Item("IppanKingaku17Kbn")) And Not NBool(.Item("IppanKingaku18Kbn")) Then
                    .Item("IppanKingaku17") = NDec(.Item("IppanKingaku8"))
                    .Item("IppanKingaku18") = NDec(.Item("IppanKingaku9"))
                Else
                    If Not NBool(.Item("IppanKingaku17Kbn")) Then .Item("IppanKingaku17") = 0
                    If Not NBool(.Item("IppanKingaku18Kbn")) Then .Item("IppanKingaku18") = 0
                End If

                ' In this branch, 19 and 20 are always overwritten regardless of their flags. For
                ' example, 18 = 63,000 gives 20 = 17,000.
                .Item("IppanKingaku19") = Math.RoundDown(NDec(.Item("IppanKingaku17")) * 17 / 63, 0)
                .Item("IppanKingaku20") = Math.RoundDown(NDec(.Item("IppanKingaku18")) * 17 / 63, -2)
            End If

            If NStr(.Item("ShinkokushoKbn")) = "2" Or _
               NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku17") = 0
                .Item("IppanKingaku19") = 0
            End If

            ' This rounding comes after 20 has already been derived from 18. It applies to both
            ' formats.
            .Item("IppanKingaku18") = Math.RoundDown(NDec(.Item("IppanKingaku18")), -2)
            .Item("IppanKingaku21") = Math.RoundDown(NDec(.Item("IppanKingaku21")), -2)

            If NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku21") = 0
            End If

            ' The local tax split into 22 and 23 follows the same rule as the 11 and 12 pair for
            ' the national tax.
            If NDec(.Item("IppanKingaku20")) - NDec(.Item("IppanKingaku21")) >= 0 Then
                .Item("IppanKingaku22") = Math.RoundDown(NDec(.Item("IppanKingaku20")) - NDec(.Item("IppanKingaku21")), -2)
                .Item("IppanKingaku23") = 0
            Else
                .Item("IppanKingaku22") = 0
                .Item("IppanKingaku23") = Math.RoundDown(NDec(.Item("IppanKingaku21")) - NDec(.Item("IppanKingaku20")), -2)
            End If

            If NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku23") = 0
            End If

            .Item("IppanKingaku25") = Math.RoundDown(NDec(.Item("IppanKingaku19")) * -1 + NDec(.Item("IppanKingaku22")) - NDec(.Item("IppanKingaku23")) - NDec(.Item("IppanKingaku24")), -2)

            If NStr(.Item("ShinkokushoKbn")) = "1" Or _
               NStr(.Item("ShinkokushoKbn")) = "2" Then
                .Item("IppanKingaku24") = 0
                .Item("IppanKingaku25") = 0
            End If

            If NStr(.Item("ShinkokushoKbn")) = "4" Then
                If NDec(.Item("IppanKingaku25")) < 0 Then
                    .Item("IppanKingaku25") = 0
                End If
            End If

            If NStr(.Item("ShinkokushoKbn")) = "1" Or _
               NStr(.Item("ShinkokushoKbn")) = "2" Then
                .Item("IppanKingaku26") = NDec(.Item("IppanKingaku11")) + NDec(.Item("IppanKingaku22")) _
                                - (NDec(.Item("IppanKingaku8")) + NDec(.Item("IppanKingaku12")) + NDec(.Item("IppanKingaku19")) + NDec(.Item("IppanKingaku23")))
            ElseIf NStr(.Item("ShinkokushoKbn")) = "3" Or NStr(.Item("ShinkokushoKbn")) = "4" Then
                .Item("IppanKingaku26") = NDec(.Item("IppanKingaku14")) + NDec(.Item("IppanKingaku25"))
            End If
            ' For interim kinds, a negative total is raised to zero.
            If (NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4") And NDec(.Item("IppanKingaku26")) < 0 Then
                .Item("IppanKingaku26") = 0
            End If

            ' In the other format, only the 6.3% column is used. The 3% and 4% boxes are zeroed
            ' unless locked, and the 6.3% base is IppanKingaku1 in thousands, for example
            ' 1,000,000 becomes 1,000.
            If NStr(rShzBase("FuhyoYoshikiKbn")) <> "1" Then
                If Not NBool(.Item("KazeiHyojun3PKingakuKbn")) Then
                    .Item("KazeiHyojun3PKingaku") = 0
                End If
                If Not NBool(.Item("KazeiHyojun4PKingakuKbn")) Then
                    .Item("KazeiHyojun4PKingaku") = 0
                End If
                If Not NBool(.Item("KazeiHyojun6_3PKingakuKbn")) Then
                    .Item("KazeiHyojun6_3PKingaku") = Math.RoundDown(NDec(.Item("IppanKingaku1")) / 1000, 0)
                End If

                If Not NBool(.Item("Shohizei3PKingakuKbn")) Then
                    .Item("Shohizei3PKingaku") = 0
                End If
                If Not NBool(.Item("Shohizei4PKingakuKbn")) Then
                    .Item("Shohizei4PKingaku") = 0
                End If
                If Not NBool(.Item("Shohizei6_3PKingakuKbn")) Then
                    .Item("Shohizei6_3PKingaku") = NDec(.Item("IppanKingaku2"))
                End If

                '地方消費税
                If Not NBool(.Item("ChihoShohizei4PKingakuKbn")) Then
                    .Item("ChihoShohizei4PKingaku") = 0
                End If
                If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then
                    .Item("ChihoShohizei6_3PKingaku") = NDec(.Item("IppanKingaku18")) - NDec(.Item("IppanKingaku17"))
                End If

                ' For interim kinds, a local tax amount of zero or less is cleared if it is
                ' unlocked.
                If (NStr(.Item("ShinkokushoKbn")) = "2" Or NStr(.Item("ShinkokushoKbn")) = "4") And
                    NDec(.Item("ChihoShohizei6_3PKingaku")) <= 0 Then
                    If Not NBool(.Item("ChihoShohizei6_3PKingakuKbn")) Then .Item("ChihoShohizei6_3PKingaku") = 0
                End If
            End If
        End With

        ' The bounds are plus and minus 99,999,999,999,999 for this table. The dataset returned by
        ' DatasetLimitCheck replaces ds and is what the caller receives.
        ds = DatasetLimitCheck(ds, "T_Shz8perShinkokushoIppan", 99999999999999D, -99999999999999D)

        Return ds

    End Function

#End Region

End Class
