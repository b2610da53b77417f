Imports ShzNullReplace = Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace


Partial Public Class ShzCalcLogic
    'Fhyo4
    Public Function Shz8PerFuhyo4(ByVal userContext As Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

        ' Row that receives every computed amount. The method reads this row's Kbn flags and
        ' stored values and writes results back into it, so later steps read values that earlier
        ' steps wrote.
        Dim dr4 As DataRow 'Fhyo4
        ' Bound inside the branch below to the first row of the companion schedule that matches
        ' the form kind. Every copied amount comes from it.
        Dim dr5_2 As DataRow 'Fhyo5_2
        Dim drKomoninfo As DataRow 'M_CmmKomonsakiInfo
        ' Only its ShinkokushoYoshikiKbn is read, twice: once to pick the companion schedule and
        ' again near the end to pick the return-form table.
        Dim drKihonjoho As DataRow 'T_ShzBase
        ' Only one of drF1 and drkani is assigned in a call, chosen by the same form-kind test,
        ' and each is read only for ShinkokushoKbn.
        Dim drF1 As DataRow    '8条2項1号の申告書（簡易用）
        Dim drkani As DataRow    '6条1項の申告書（簡易用）

        ' Only the first row of each table is used, and any further rows are neither read nor
        ' changed.
        dr4 = ds.Tables("T_Shz8perFhyo4Kani").Rows(0)
        drKomoninfo = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        drKihonjoho = ds.Tables("T_ShzBase").Rows(0)

        ' ShinkokushoYoshikiKbn "1" reads the T_Shz8per tables; any other value falls to the
        ' T_Shz6Shu branch. Each table must hold at least one row, because Rows(0) throws on
        ' an empty table.
        If ShzNullReplace.NStr(drKihonjoho("ShinkokushoYoshikiKbn"), False) = "1" Then
            dr5_2 = ds.Tables("T_Shz8perFhyo5_2Kani").Rows(0)
            With dr4
                .Item("Fhyo4Kingaku2A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku1A"), False)
                .Item("Fhyo4Kingaku2B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku1B"), False)
                .Item("Fhyo4Kingaku2C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku1C"), False)
                .Item("Fhyo4Kingaku2D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku1D"), False)

                .Item("Fhyo4Kingaku3A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku2A"), False)
                .Item("Fhyo4Kingaku3B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku2B"), False)
                .Item("Fhyo4Kingaku3C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku2C"), False)
                .Item("Fhyo4Kingaku3D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku2D"), False)

                ' When a Kbn flag is True, this line's amount is left as it already stands in
                ' dr4 and is not refreshed from the companion schedule.
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku4AKbn")) = False Then
                    If ShzNullReplace.NBool(drKomoninfo("JigyobunruiKbn")) = False Then
                        .Item("Fhyo4Kingaku4A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku5A"), False)
                    Else
                        .Item("Fhyo4Kingaku4A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku30A"), False)
                    End If
                End If
                ' Each column tests only its own flag, so a flag on 4B keeps 4B but still lets 4A
                ' and 4C refresh.
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku4BKbn")) = False Then
                    If ShzNullReplace.NBool(drKomoninfo("JigyobunruiKbn")) = False Then
                        .Item("Fhyo4Kingaku4B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku5B"), False)
                    Else
                        .Item("Fhyo4Kingaku4B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku30B"), False)
                    End If
                End If
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku4CKbn")) = False Then
                    If ShzNullReplace.NBool(drKomoninfo("JigyobunruiKbn")) = False Then
                        .Item("Fhyo4Kingaku4C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku5C"), False)
                    Else
                        .Item("Fhyo4Kingaku4C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku30C"), False)
                    End If
                End If
                ' If any of 4A-4C is flagged, 4D is rebuilt as their sum so it matches the
                ' kept amounts. Otherwise 4D is copied from the companion schedule and is not
                ' checked against 4A+4B+4C.
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku4AKbn")) = True Or ShzNullReplace.NBool(.Item("Fhyo4Kingaku4BKbn")) = True Or ShzNullReplace.NBool(.Item("Fhyo4Kingaku4CKbn")) = True Then
                    ' Worked case: 4AKbn True with 4A already 100, and 4B and 4C refreshed to 200
                    ' and 300, gives 4D = 600 whatever the companion's D value is.
                    .Item("Fhyo4Kingaku4D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku4A"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku4B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku4C"), False)
                Else
                    If ShzNullReplace.NBool(drKomoninfo("JigyobunruiKbn")) = False Then
                        .Item("Fhyo4Kingaku4D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku5D"), False)
                    Else
                        .Item("Fhyo4Kingaku4D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku30D"), False)
                    End If
                End If


                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku5AKbn")) = False Then
                    .Item("Fhyo4Kingaku5A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku3A"), False)
                End If
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku5BKbn")) = False Then
                    .Item("Fhyo4Kingaku5B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku3B"), False)
                End If
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku5CKbn")) = False Then
                    .Item("Fhyo4Kingaku5C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku3C"), False)
                End If
                ' Same rule as for 4D: a flag on any column makes 5D the sum of 5A-5C, and
                ' otherwise 5D is copied.
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku5AKbn")) = True Or ShzNullReplace.NBool(.Item("Fhyo4Kingaku5BKbn")) = True Or ShzNullReplace.NBool(.Item("Fhyo4Kingaku5CKbn")) = True Then
                    .Item("Fhyo4Kingaku5D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku5A"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku5B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku5C"), False)
                Else
                    .Item("Fhyo4Kingaku5D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku3D"), False)
                End If

            End With
        Else
            dr5_2 = ds.Tables("T_Shz6ShuFhyo5_2Kani").Rows(0)
            With dr4
                .Item("Fhyo4Kingaku2A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku1A"), False)
                .Item("Fhyo4Kingaku2B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku1B"), False)
                .Item("Fhyo4Kingaku2C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku1C"), False)
                .Item("Fhyo4Kingaku2D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku1D"), False)

                .Item("Fhyo4Kingaku3A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku2A"), False)
                .Item("Fhyo4Kingaku3B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku2B"), False)
                .Item("Fhyo4Kingaku3C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku2C"), False)
                .Item("Fhyo4Kingaku3D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku2D"), False)

                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku4AKbn")) = False Then
                    If ShzNullReplace.NBool(drKomoninfo("JigyobunruiKbn")) = False Then
                        .Item("Fhyo4Kingaku4A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku5A"), False)
                    Else
                        .Item("Fhyo4Kingaku4A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku37A"), False)
                    End If
                End If
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku4BKbn")) = False Then
                    If ShzNullReplace.NBool(drKomoninfo("JigyobunruiKbn")) = False Then
                        .Item("Fhyo4Kingaku4B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku5B"), False)
                    Else
                        .Item("Fhyo4Kingaku4B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku37B"), False)
                    End If
                End If
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku4CKbn")) = False Then
                    If ShzNullReplace.NBool(drKomoninfo("JigyobunruiKbn")) = False Then
                        .Item("Fhyo4Kingaku4C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku5C"), False)
                    Else
                        .Item("Fhyo4Kingaku4C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku37C"), False)
                    End If
                End If
                ' The sum is taken after 4A-4C have been refreshed, so a flagged column adds its
                ' kept value and the others add their new ones.
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku4AKbn")) = True Or ShzNullReplace.NBool(.Item("Fhyo4Kingaku4BKbn")) = True Or ShzNullReplace.NBool(.Item("Fhyo4Kingaku4CKbn")) = True Then
                    .Item("Fhyo4Kingaku4D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku4A"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku4B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku4C"), False)
                Else
                    If ShzNullReplace.NBool(drKomoninfo("JigyobunruiKbn")) = False Then
                        .Item("Fhyo4Kingaku4D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku5D"), False)
                    Else
                        .Item("Fhyo4Kingaku4D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku37D"), False)
                    End If
                End If


                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku5AKbn")) = False Then
                    .Item("Fhyo4Kingaku5A") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku3A"), False)
                End If
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku5BKbn")) = False Then
                    .Item("Fhyo4Kingaku5B") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku3B"), False)
                End If
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku5CKbn")) = False Then
                    .Item("Fhyo4Kingaku5C") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku3C"), False)
                End If
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku5AKbn")) = True Or ShzNullReplace.NBool(.Item("Fhyo4Kingaku5BKbn")) = True Or ShzNullReplace.NBool(.Item("Fhyo4Kingaku5CKbn")) = True Then
                    .Item("Fhyo4Kingaku5D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku5A"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku5B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku5C"), False)
                Else
                    .Item("Fhyo4Kingaku5D") = ShzNullReplace.NDec(dr5_2("Fhyo5_2Kingaku3D"), False)
                End If

            End With
        End If


        ' Shared tail that runs for both form kinds and works only on dr4. The order of the lines
        ' matters, because each total reads amounts written just before it.
        With dr4
            ' 3D is always recomputed here, which overwrites the value copied from the
            ' companion schedule. 2D keeps its copied value.
            .Item("Fhyo4Kingaku3D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku3A"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku3B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku3C"), False)
            ' 6A-6C are never set in this method, so they must already be in the row. Null is
            ' read as zero.
            .Item("Fhyo4Kingaku6D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku6A"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku6B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku6C"), False)
            .Item("Fhyo4Kingaku7A") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku4A"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku5A"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku6A"), False)
            .Item("Fhyo4Kingaku7B") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku4B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku5B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku6B"), False)
            .Item("Fhyo4Kingaku7C") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku4C"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku5C"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku6C"), False)
            ' 7D adds 4D+5D+6D and not 7A+7B+7C, so it can differ from the column sum when 4D
            ' or 5D was copied.
            .Item("Fhyo4Kingaku7D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku4D"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku5D"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku6D"), False)

            .Item("Fhyo4Kingaku8A") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku7A"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku2A"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku3A"), False)
            ' The test is strict, so a result of exactly zero is left as computed and only
            ' negative results are replaced.
            If ShzNullReplace.NDec(.Item("Fhyo4Kingaku8A"), False) < 0 Then
                '値が負の場合
                .Item("Fhyo4Kingaku8A") = 0D
            End If
            .Item("Fhyo4Kingaku8B") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku7B"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku2B"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku3B"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4Kingaku8B"), False) < 0 Then
                '値が負の場合
                .Item("Fhyo4Kingaku8B") = 0D
            End If
            .Item("Fhyo4Kingaku8C") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku7C"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku2C"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku3C"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4Kingaku8C"), False) < 0 Then
                '値が負の場合
                .Item("Fhyo4Kingaku8C") = 0D
            End If
            ' 8D is built from the D totals, not from 8A+8B+8C, so flooring per column can
            ' make them differ. Example: 8A=50 and 8B=-30 floored to 0 gives a column sum of
            ' 50, but the D totals give 20.
            .Item("Fhyo4Kingaku8D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku7D"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku2D"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku3D"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4Kingaku8D"), False) < 0 Then
                '値が負の場合
                .Item("Fhyo4Kingaku8D") = 0D
            End If

            .Item("Fhyo4Kingaku9A") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku2A"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku3A"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku7A"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4Kingaku9A"), False) < 0 Then
                '値が負の場合
                .Item("Fhyo4Kingaku9A") = 0D
            End If
            .Item("Fhyo4Kingaku9B") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku2B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku3B"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku7B"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4Kingaku9B"), False) < 0 Then
                '値が負の場合
                .Item("Fhyo4Kingaku9B") = 0D
            End If
            .Item("Fhyo4Kingaku9C") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku2C"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku3C"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku7C"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4Kingaku9C"), False) < 0 Then
                '値が負の場合
                .Item("Fhyo4Kingaku9C") = 0D
            End If
            ' Uses the D totals as 8D does, so 9D need not equal 9A+9B+9C.
            .Item("Fhyo4Kingaku9D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku2D"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku3D"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku7D"), False)
            If ShzNullReplace.NDec(.Item("Fhyo4Kingaku9D"), False) < 0 Then
                '値が負の場合
                .Item("Fhyo4Kingaku9D") = 0D
            End If

            ' 10D is left negative here. It is floored only later, and only for ShinkokushoKbn
            ' "2" or "4".
            .Item("Fhyo4Kingaku10D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku9D"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku8D"), False)

            If ShzNullReplace.NBool(.Item("Fhyo4Kingaku11BKbn")) = False Then
                .Item("Fhyo4Kingaku11B") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku8B"), False)
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku12BKbn")) = False Then
                    .Item("Fhyo4Kingaku12B") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku9B"), False)
                Else
                    .Item("Fhyo4Kingaku11B") = 0D
                End If
            Else
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku12BKbn")) = False Then
                    .Item("Fhyo4Kingaku12B") = 0D
                End If
            End If
            If ShzNullReplace.NBool(.Item("Fhyo4Kingaku11CKbn")) = False Then
                .Item("Fhyo4Kingaku11C") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku8C"), False)
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku12CKbn")) = False Then
                    .Item("Fhyo4Kingaku12C") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku9C"), False)
                Else
                    .Item("Fhyo4Kingaku11C") = 0D
                End If
            Else
                If ShzNullReplace.NBool(.Item("Fhyo4Kingaku12CKbn")) = False Then
                    .Item("Fhyo4Kingaku12C") = 0D
                End If
            End If

            ' These D totals cover B and C only.
            .Item("Fhyo4Kingaku11D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku11B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku11C"), False)
            .Item("Fhyo4Kingaku12D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku12B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku12C"), False)

            ' 13D may be negative. The floor at the end of the method applies only to some
            ' ShinkokushoKbn values.
            .Item("Fhyo4Kingaku13D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku12D"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku11D"), False)

            ' Decimal arithmetic, truncated by RoundDown to 0 places. Example: 11B=1,000 gives
            ' 14B=250, and 11C=6,300 gives 14C=1,700 (6,300*17/63).
            .Item("Fhyo4Kingaku14B") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo4Kingaku11B"), False) * 25 / 100, 0)
            ' 17/63 must stay a fraction. A rounded decimal rate would change the truncated
            ' result on large amounts.
            .Item("Fhyo4Kingaku14C") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo4Kingaku11C"), False) * 17 / 63, 0)
            ' 14D adds the already truncated 14B and 14C, so it can be one below truncating the
            ' exact sum. Example: 11B=1,002 gives 250.5, cut to 250, and 11C=100 gives 26.98, cut
            ' to 26. That makes 14D=276, while the exact sum 277.48 would give 277.
            .Item("Fhyo4Kingaku14D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku14B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku14C"), False)

            .Item("Fhyo4Kingaku15B") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo4Kingaku12B"), False) * 25 / 100, 0)
            ' Example: 12C=100 gives 1,700/63 = 26.98, cut to 26.
            .Item("Fhyo4Kingaku15C") = Framework.Library.Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo4Kingaku12C"), False) * 17 / 63, 0)
            .Item("Fhyo4Kingaku15D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku15B"), False) + ShzNullReplace.NDec(.Item("Fhyo4Kingaku15C"), False)

            .Item("Fhyo4Kingaku16D") = ShzNullReplace.NDec(.Item("Fhyo4Kingaku15D"), False) - ShzNullReplace.NDec(.Item("Fhyo4Kingaku14D"), False)


            ' The form kind is read again to pick the matching return-form table. That table
            ' also needs at least one row.
            If ShzNullReplace.NStr(drKihonjoho("ShinkokushoYoshikiKbn"), False) = "1" Then
                ' Tested against the same ShinkokushoYoshikiKbn as the first branch, so the
                ' return-form table always matches the companion schedule chosen earlier.
                drF1 = ds.Tables("T_Shz8perShinkokushoKani").Rows(0)
                ' Negatives in 10D, 13D and 16D are set to 0 only for ShinkokushoKbn "2" or
                ' "4". For other kinds the signed difference stays.
                If ShzNullReplace.NStr(drF1("ShinkokushoKbn"), False) = "2" Or ShzNullReplace.NStr(drF1("ShinkokushoKbn"), False) = "4" Then
                    If ShzNullReplace.NDec(.Item("Fhyo4Kingaku10D"), False) < 0 Then
                        .Item("Fhyo4Kingaku10D") = 0
                    End If
                    If ShzNullReplace.NDec(.Item("Fhyo4Kingaku13D"), False) < 0 Then
                        .Item("Fhyo4Kingaku13D") = 0
                    End If
                    If ShzNullReplace.NDec(.Item("Fhyo4Kingaku16D"), False) < 0 Then
                        .Item("Fhyo4Kingaku16D") = 0
                    End If
                End If
            Else
                ' The same test, against the other form kind's return-form table. The floor rules
                ' in the two blocks are identical.
                drkani = ds.Tables("T_Shz6ShuShinkokushoKani").Rows(0)
                If ShzNullReplace.NStr(drkani("ShinkokushoKbn"), False) = "2" Or ShzNullReplace.NStr(drkani("ShinkokushoKbn"), False) = "4" Then
                    If ShzNullReplace.NDec(.Item("Fhyo4Kingaku10D"), False) < 0 Then
                        .Item("Fhyo4Kingaku10D") = 0
                    End If
                    If ShzNullReplace.NDec(.Item("Fhyo4Kingaku13D"), False) < 0 Then
                        .Item("Fhyo4Kingaku13D") = 0
                    End If
                    If ShzNullReplace.NDec(.Item("Fhyo4Kingaku16D"), False) < 0 Then
                        .Item("Fhyo4Kingaku16D") = 0
                    End If
                End If
            End If
        End With

        ' Called after every write above, so the check sees the final values. The bounds
        ' passed are fourteen nines either way.
        ds = DatasetLimitCheck(ds, "T_Shz8perFhyo4Kani", 99999999999999D, -99999999999999D)

        ' dr4 was changed in place, so the caller's DataSet already holds these values before
        ' the return.
        Shz8PerFuhyo4 = ds
    End Function

End Class
