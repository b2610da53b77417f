' Fills the single row of T_Shz8perFhyo5Kani with calculated amounts, using the client row in
' M_CmmKomonsakiInfo and, for some clients, a total from T_ShzV272KazeiUriage. Each value column
' has a paired Kbn flag: when the flag is True the stored value is kept, otherwise the code clears
' the value and, on the path that applies, recomputes it. JigyobunruiKbn picks the path: one flat
' rate applied to a base amount, or a path that works out per-business sales shares and taxes,
' several candidate amounts, and the largest of them. The row then passes through
' DatasetLimitCheck and LimitCheck before the dataset is returned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "消費税計算結果（消費税額)逆算ロジック"
#Region "8%軽減税率対応 2019.06.04"
    ''' <summary>
    ''' 消費税計算処理(5種以降計算・共通)
    ''' </summary>
    Public Function Shz8PerFuhyo5(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '●第５種事業（資産譲渡等の対価）
        Dim drCommon As DataRow
        ' The target row is read and written in place throughout, so every derived column later in
        ' the method sees earlier results.
        Dim drTarget As DataRow
        ' Client master row, used for JigyobunruiKbn, HojinKojinKbn and the JigyoKbn1–5 flags.
        Dim drCmmInfo As DataRow
        ' Both tables must hold at least one row, because Rows(0) is read without a check. Only
        ' the first row of each table is used.
        drTarget = ds.Tables("T_Shz8perFhyo5Kani").Rows(0)

        '01.02.2023 二重税制対応
        drCmmInfo = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        ' All unqualified .Item references inside this block address drTarget.
        With drTarget
            ' The same flag is read again further down to choose the calculation path. When it is
            ' False, every per-business input and override flag is forced off here, so that path
            ' starts from a clean row.
            Dim tmpJigyobunruiKbn As Boolean = ShzNullReplace.NBool(drCmmInfo("JigyobunruiKbn"))
            ' Clearing the Kbn flags here matters for the zeroing block below. With every flag
            ' False, each per-business rate, tax and candidate amount is reset to zero, so values
            ' left over from an earlier run cannot survive on the flat-rate path.
            If tmpJigyobunruiKbn = False Then
                .Item("Fhyo5KazeiUriage6Kbn") = False
                .Item("Fhyo5KazeiUriage7") = 0D
                .Item("Fhyo5UriageRate7Kbn") = False
                .Item("Fhyo5KazeiUriage8") = 0D
                .Item("Fhyo5UriageRate8Kbn") = False
                .Item("Fhyo5KazeiUriage9") = 0D
                .Item("Fhyo5UriageRate9Kbn") = False
                .Item("Fhyo5KazeiUriage10") = 0D
                .Item("Fhyo5UriageRate10Kbn") = False
                .Item("Fhyo5KazeiUriage11") = 0D
                .Item("Fhyo5UriageRate11Kbn") = False
                .Item("Fhyo5Shouhizei13Kbn") = False
                .Item("Fhyo5Shouhizei14Kbn") = False
                .Item("Fhyo5Shouhizei15Kbn") = False
                .Item("Fhyo5Shouhizei16Kbn") = False
                .Item("Fhyo5Shouhizei17Kbn") = False
                .Item("Fhyo5Sanshutsu18Kbn") = False
                .Item("Fhyo5Sanshutsu19Kbn") = False
                .Item("Fhyo5Sanshutsu20Kbn") = False
                .Item("Fhyo5Sanshutsu21Kbn") = False
                .Item("Fhyo5Sanshutsu22Kbn") = False
                .Item("Fhyo5Sanshutsu23Kbn") = False
                .Item("Fhyo5Sanshutsu24Kbn") = False
                .Item("Fhyo5Sanshutsu25Kbn") = False
                .Item("Fhyo5Sanshutsu26Kbn") = False
                .Item("Fhyo5Sanshutsu27Kbn") = False
                .Item("Fhyo5Sanshutsu28Kbn") = False
                .Item("Fhyo5Sanshutsu29Kbn") = False
                .Item("Fhyo5Sanshutsu30SelectKbn") = False
                .Item("Fhyo5Sanshutsu30Kbn") = False
            End If
            ' Kingaku5 and Shouhizei12 have no override flag and are always reset. Kingaku5 is
            ' only filled on the flat-rate path and Shouhizei12 only on the other path, so each
            ' stays zero on the path that does not compute it.
            .Item("Fhyo5Kingaku5") = 0D
            .Item("Fhyo5Shouhizei12") = 0D
            ' Reset to DBNull so it only carries a business number when the 75% check further down
            ' actually matches.
            .Item("Fhyo5Sanshutsu19MinashiKbn") = DBNull.Value
            ' From here to the Select reset, each value whose Kbn is False is cleared. Later steps
            ' either recompute it, or leave it at zero when their guard (Kingaku4 > 0, business
            ' count, non-zero totals) is not met.
            If ShzNullReplace.NBool(.Item("Fhyo5KazeiUriage6Kbn")) = False Then
                .Item("Fhyo5KazeiUriage6") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate7Kbn")) = False Then
                .Item("Fhyo5UriageRate7") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate8Kbn")) = False Then
                .Item("Fhyo5UriageRate8") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate9Kbn")) = False Then
                .Item("Fhyo5UriageRate9") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate10Kbn")) = False Then
                .Item("Fhyo5UriageRate10") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate11Kbn")) = False Then
                .Item("Fhyo5UriageRate11") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei13Kbn")) = False Then
                .Item("Fhyo5Shouhizei13") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei14Kbn")) = False Then
                .Item("Fhyo5Shouhizei14") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei15Kbn")) = False Then
                .Item("Fhyo5Shouhizei15") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei16Kbn")) = False Then
                .Item("Fhyo5Shouhizei16") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei17Kbn")) = False Then
                .Item("Fhyo5Shouhizei17") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu18Kbn")) = False Then
                .Item("Fhyo5Sanshutsu18") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu19Kbn")) = False Then
                .Item("Fhyo5Sanshutsu19") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu20Kbn")) = False Then
                .Item("Fhyo5Sanshutsu20") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu21Kbn")) = False Then
                .Item("Fhyo5Sanshutsu21") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu22Kbn")) = False Then
                .Item("Fhyo5Sanshutsu22") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu23Kbn")) = False Then
                .Item("Fhyo5Sanshutsu23") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu24Kbn")) = False Then
                .Item("Fhyo5Sanshutsu24") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu25Kbn")) = False Then
                .Item("Fhyo5Sanshutsu25") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu26Kbn")) = False Then
                .Item("Fhyo5Sanshutsu26") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu27Kbn")) = False Then
                .Item("Fhyo5Sanshutsu27") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu28Kbn")) = False Then
                .Item("Fhyo5Sanshutsu28") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu29Kbn")) = False Then
                .Item("Fhyo5Sanshutsu29") = 0D
            End If
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu30Kbn")) = False Then
                .Item("Fhyo5Sanshutsu30") = 0D
            End If
            ' The selector is cleared to DBNull rather than zero. If no candidate amount is
            ' positive, no column number gets written, and the copy step into Sanshutsu30 then
            ' matches no Case.
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu30SelectKbn")) = False Then
                .Item("Fhyo5Sanshutsu30Select") = DBNull.Value
            End If

            'T_ShzV272KazeiUriageは、表2～7の集計結果である。
            If ShzNullReplace.NBool(drCmmInfo("HojinKojinKbn")) = True Then
                '四号第五種
                ' Table名、ColumnNameはT_ShzV272Kazeiuriageを使用する
                If ds.Tables.Contains("T_ShzV272KazeiUriage") Then
                    ' Kingaku1 is only derived from the summary table when its override flag is
                    ' off, the client flag HojinKojinKbn is True and the table is present. In
                    ' every other case the stored Kingaku1 is used as entered.
                    If ShzNullReplace.NBool(.Item("Fhyo5Kingaku1Kbn")) = False Then
                        ' Only the first row of the summary table is read, and
                        ' KazeiUriageKingaku17 is taken as the sales total.
                        drCommon = ds.Tables("T_ShzV272KazeiUriage").Rows(0)
                        ' The total is first passed through RoundDown at digit -3, and the result
                        ' is written to Kingaku1 as an intermediate value.
                        .Item("Fhyo5Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(drCommon.Item("KazeiUriageKingaku17"), False), -3)
                        ' The rounded total is then turned into tax at 6.3% and rounded down at
                        ' digit 0. Example: 1,234,000 × 6.3 / 100 = 77,742.
                        .Item("Fhyo5Kingaku1") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5Kingaku1"), False) * 6.3D) / 100D, 0)
                    End If
                End If
            End If
            ' The base amount is Kingaku1 + Kingaku2 − Kingaku3. Example: 100,000 + 5,000 − 20,000
            ' = 85,000. A negative result is raised to zero on the next line, and every later rate
            ' calculation only runs while this base is above zero.
            .Item("Fhyo5Kingaku4") = ShzNullReplace.NDec(.Item("Fhyo5Kingaku1"), False) + ShzNullReplace.NDec(.Item("Fhyo5Kingaku2"), False) - ShzNullReplace.NDec(.Item("Fhyo5Kingaku3"), False)
            If ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) < 0D Then .Item("Fhyo5Kingaku4") = 0D
            ' The five per-business sales are copied with negatives replaced by zero. These
            ' clamped copies feed the share percentages and ShiireZeiCalc. The raw columns are
            ' still used for the total in KazeiUriage6, the per-business tax and the count of
            ' businesses with sales.
            Dim sumKazeiUriage7KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) < 0D, 0D, .Item("Fhyo5KazeiUriage7")), False)
            Dim sumKazeiUriage8KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) < 0D, 0D, .Item("Fhyo5KazeiUriage8")), False)
            Dim sumKazeiUriage9KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) < 0D, 0D, .Item("Fhyo5KazeiUriage9")), False)
            Dim sumKazeiUriage10KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) < 0D, 0D, .Item("Fhyo5KazeiUriage10")), False)
            Dim sumKazeiUriage11KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) < 0D, 0D, .Item("Fhyo5KazeiUriage11")), False)

            ' False selects the flat-rate path, which uses one rate for the whole base. True
            ' selects the path that splits sales across up to five businesses.
            If ShzNullReplace.NBool(drCmmInfo("JigyobunruiKbn")) = False Then
                '単一税制
                If ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) > 0D Then
                    ' blnHit is fixed at True, so each ElseIf below tests whether that JigyoKbn
                    ' flag is True. The flags are checked in order 1 to 5 and the first True one
                    ' wins.
                    Dim blnHit As Boolean = True
                    If blnHit = ShzNullReplace.NBool(drCmmInfo.Item("JigyoKbn1")) Then
                        ' Example: a base of 1,000,000 with JigyoKbn1 set gives 900,000. Flags 2–5
                        ' give 800,000, 700,000, 600,000 and 500,000.
                        .Item("Fhyo5Kingaku5") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.9D), 0)
                    ElseIf blnHit = ShzNullReplace.NBool(drCmmInfo.Item("JigyoKbn2")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.8D), 0)
                    ElseIf blnHit = ShzNullReplace.NBool(drCmmInfo.Item("JigyoKbn3")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.7D), 0)
                    ElseIf blnHit = ShzNullReplace.NBool(drCmmInfo.Item("JigyoKbn4")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.6D), 0)
                    ElseIf blnHit = ShzNullReplace.NBool(drCmmInfo.Item("JigyoKbn5")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.5D), 0)
                    Else
                        ' When no JigyoKbn flag is True, the 0.8 rate of business 2 is used as the
                        ' default.
                        .Item("Fhyo5Kingaku5") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.8D), 0)
                    End If
                End If
            Else
                ' The sales total is only derived when not overridden. It sums the raw
                ' per-business sales, not the clamped copies, so a negative entry lowers the
                ' total. A negative total is then raised to zero.
                If ShzNullReplace.NBool(.Item("Fhyo5KazeiUriage6Kbn")) = False Then
                    .Item("Fhyo5KazeiUriage6") = ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) + ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) +
                                                 ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) + ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) +
                                                 ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False)
                    If ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) < 0D Then .Item("Fhyo5KazeiUriage6") = 0D
                End If

                '2019.07.26
                If ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) <> 0D Then
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate7Kbn")) = False Then
                        ' The share is clamped sales ÷ total × 100, rounded down at one decimal
                        ' place. Example: 300,000 of 800,000 gives 37.5. The enclosing check on a
                        ' non-zero total guards the division. The cap at 100 applies when an
                        ' overridden total is smaller than one business's sales.
                        .Item("Fhyo5UriageRate7") = Math.RoundDown((sumKazeiUriage7KijitsuKin / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100D, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) > 100D Then .Item("Fhyo5UriageRate7") = 100D
                    End If
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate8Kbn")) = False Then
                        .Item("Fhyo5UriageRate8") = Math.RoundDown((sumKazeiUriage8KijitsuKin / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100D, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) > 100D Then .Item("Fhyo5UriageRate8") = 100D
                    End If
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate9Kbn")) = False Then
                        .Item("Fhyo5UriageRate9") = Math.RoundDown((sumKazeiUriage9KijitsuKin / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100D, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) > 100D Then .Item("Fhyo5UriageRate9") = 100D
                    End If
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate10Kbn")) = False Then
                        .Item("Fhyo5UriageRate10") = Math.RoundDown((sumKazeiUriage10KijitsuKin / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100D, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) > 100D Then .Item("Fhyo5UriageRate10") = 100D
                    End If
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate11Kbn")) = False Then
                        .Item("Fhyo5UriageRate11") = Math.RoundDown((sumKazeiUriage11KijitsuKin / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100D, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) > 100D Then .Item("Fhyo5UriageRate11") = 100D
                    End If
                End If

                '消費税
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei13Kbn")) = False Then
                    ' Per-business tax is raw sales × 6.3 / 100, rounded down at digit 0. Example:
                    ' 300,000 gives 18,900, and 500,000 gives 31,500.
                    .Item("Fhyo5Shouhizei13") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) * 6.3D) / 100D, 0)
                End If
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei14Kbn")) = False Then
                    .Item("Fhyo5Shouhizei14") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) * 6.3D) / 100D, 0)
                End If
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei15Kbn")) = False Then
                    .Item("Fhyo5Shouhizei15") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) * 6.3D) / 100D, 0)
                End If
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei16Kbn")) = False Then
                    .Item("Fhyo5Shouhizei16") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) * 6.3D) / 100D, 0)
                End If
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei17Kbn")) = False Then
                    .Item("Fhyo5Shouhizei17") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) * 6.3D) / 100D, 0)
                End If
                ' Negative per-business taxes are replaced by zero before they are summed into
                ' Shouhizei12 and weighted below. This keeps the weighted numerator and the
                ' denominator consistent.
                Dim sumShouhizei13KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False) < 0D, 0D, .Item("Fhyo5Shouhizei13")), False)
                Dim sumShouhizei14KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5Shouhizei14"), False) < 0D, 0D, .Item("Fhyo5Shouhizei14")), False)
                Dim sumShouhizei15KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5Shouhizei15"), False) < 0D, 0D, .Item("Fhyo5Shouhizei15")), False)
                Dim sumShouhizei16KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5Shouhizei16"), False) < 0D, 0D, .Item("Fhyo5Shouhizei16")), False)
                Dim sumShouhizei17KijitsuKin As Decimal = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(.Item("Fhyo5Shouhizei17"), False) < 0D, 0D, .Item("Fhyo5Shouhizei17")), False)
                ' The total tax is the sum of the clamped per-business taxes. It is the
                ' denominator for Sanshutsu18 and one of the conditions for the pairwise amounts.
                .Item("Fhyo5Shouhizei12") = sumShouhizei13KijitsuKin + sumShouhizei14KijitsuKin + sumShouhizei15KijitsuKin +
                                            sumShouhizei16KijitsuKin + sumShouhizei17KijitsuKin
                ' All candidate amounts (18–29) and the selection into 30 are only computed while
                ' the base amount is positive. Otherwise they keep the zero or the overridden
                ' value set earlier.
                If ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) > 0D Then
                    If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu18Kbn")) = False Then
                        ' A zero total tax would make the division below fail, so Sanshutsu18 is
                        ' set to zero instead.
                        If ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) = 0D Then
                            .Item("Fhyo5Sanshutsu18") = 0D
                        Else
                            ' This is a weighted rate. Each business's tax is multiplied by its
                            ' rate (0.9 down to 0.5) and rounded down; the sum is multiplied by
                            ' the base and divided by the total tax. Example: taxes 18,900 and
                            ' 31,500 give 17,010 + 25,200 = 42,210; with a base of 20,000, the
                            ' result is 20,000 × 42,210 / 50,400 = 16,750.
                            .Item("Fhyo5Sanshutsu18") = Math.RoundDown((ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) *
                                                                        (Math.RoundDown(sumShouhizei13KijitsuKin * 0.9D, 0) +
                                                                         Math.RoundDown(sumShouhizei14KijitsuKin * 0.8D, 0) +
                                                                         Math.RoundDown(sumShouhizei15KijitsuKin * 0.7D, 0) +
                                                                         Math.RoundDown(sumShouhizei16KijitsuKin * 0.6D, 0) +
                                                                         Math.RoundDown(sumShouhizei17KijitsuKin * 0.5D, 0))) /
                                                                        ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False), 0)
                        End If
                    End If

                    Dim blnKazeiUriage7 As Boolean
                    Dim blnKazeiUriage8 As Boolean
                    Dim blnKazeiUriage9 As Boolean
                    Dim blnKazeiUriage10 As Boolean
                    Dim blnKazeiUriage11 As Boolean
                    '2019.07.27 (課税売上７～１１の課税売上高１以上の件数取得
                    blnKazeiUriage7 = ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) > 0D
                    ' A business counts as active only when its raw sales are strictly positive.
                    ' These flags are also passed to ShiireZeiCalc.
                    blnKazeiUriage8 = ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) > 0D
                    blnKazeiUriage9 = ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) > 0D
                    blnKazeiUriage10 = ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) > 0D
                    blnKazeiUriage11 = ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) > 0D

                    ' The count of active businesses (0–5) decides which candidate amounts are
                    ' computed. Two or more enables the 75% check, and three or more enables the
                    ' pairwise amounts.
                    Dim cntKazeiUriage1To3 As Integer
                    cntKazeiUriage1To3 = 0
                    If blnKazeiUriage7 = True Then cntKazeiUriage1To3 = 1 + cntKazeiUriage1To3
                    If blnKazeiUriage8 = True Then cntKazeiUriage1To3 = 1 + cntKazeiUriage1To3
                    If blnKazeiUriage9 = True Then cntKazeiUriage1To3 = 1 + cntKazeiUriage1To3
                    If blnKazeiUriage10 = True Then cntKazeiUriage1To3 = 1 + cntKazeiUriage1To3
                    If blnKazeiUriage11 = True Then cntKazeiUriage1To3 = 1 + cntKazeiUriage1To3

                    '課税売上高１以上の件数が２以上だった場合、みなし５、固定５の確定する事業を某かの方法で表へ移してほしいので記載
                    If cntKazeiUriage1To3 > 1 Then
                        ' The checks run from business 5 down to business 1, and each match
                        ' overwrites the previous one. So when several shares reach 75%, the
                        ' lowest-numbered business wins: shares 80 and 76 for businesses 2 and 4
                        ' leave the value "2". If none reaches 75, the column stays DBNull.
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) >= 75D Then .Item("Fhyo5Sanshutsu19MinashiKbn") = "5"
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) >= 75D Then .Item("Fhyo5Sanshutsu19MinashiKbn") = "4"
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) >= 75D Then .Item("Fhyo5Sanshutsu19MinashiKbn") = "3"
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) >= 75D Then .Item("Fhyo5Sanshutsu19MinashiKbn") = "2"
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) >= 75D Then .Item("Fhyo5Sanshutsu19MinashiKbn") = "1"

                        ' This uses the same order and the same priority as the flag above, so the
                        ' amount always matches the business recorded in Sanshutsu19MinashiKbn.
                        If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu19Kbn")) = False Then
                            ' Example: with a base of 1,000,000, a match for business 5 gives
                            ' 500,000 and a match for business 1 gives 900,000. If no share
                            ' reaches 75, the value stays at the zero set earlier, or at the
                            ' overridden value.
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) >= 75D Then .Item("Fhyo5Sanshutsu19") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.5D, 0)
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) >= 75D Then .Item("Fhyo5Sanshutsu19") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.6D, 0)
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) >= 75D Then .Item("Fhyo5Sanshutsu19") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.7D, 0)
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) >= 75D Then .Item("Fhyo5Sanshutsu19") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.8D, 0)
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) >= 75D Then .Item("Fhyo5Sanshutsu19") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * 0.9D, 0)
                        End If
                    End If

                    ' The pairwise amounts need at least three active businesses. With exactly
                    ' two, the 75% amount and the weighted amount are the only computed
                    ' candidates.
                    If cntKazeiUriage1To3 > 2 Then
                        ' Both totals must be non-zero, because they are passed to ShiireZeiCalc
                        ' as the sales total and the tax total.
                        If ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) <> 0D AndAlso ShzNullReplace.NDec(.Item("Fhyo5Shouhizei12"), False) <> 0D Then
                            ' Each call covers one pair of businesses (i, j) with i < j: both
                            ' active flags, the target column's Kbn and current value, both
                            ' clamped sales, the clamped tax of business i, the base, both totals,
                            ' and the two rates. The ten calls cover every pair from 1–2 to 4–5,
                            ' written to Sanshutsu20–29 in that order.
                            .Item("Fhyo5Sanshutsu20") = ShiireZeiCalc(blnKazeiUriage7,
                                                                      blnKazeiUriage8,
                                                                      .Item("Fhyo5Sanshutsu20Kbn"),
                                                                      .Item("Fhyo5Sanshutsu20"),
                                                                      sumKazeiUriage7KijitsuKin,
                                                                      sumKazeiUriage8KijitsuKin,
                                                                      sumShouhizei13KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.9D,
                                                                      0.8D)
                            ' Pair 1–3, rates 0.9 and 0.7.
                            .Item("Fhyo5Sanshutsu21") = ShiireZeiCalc(blnKazeiUriage7,
                                                                      blnKazeiUriage9,
                                                                      .Item("Fhyo5Sanshutsu21Kbn"),
                                                                      .Item("Fhyo5Sanshutsu21"),
                                                                      sumKazeiUriage7KijitsuKin,
                                                                      sumKazeiUriage9KijitsuKin,
                                                                      sumShouhizei13KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.9D,
                                                                      0.7D)
                            ' Pair 1–4, rates 0.9 and 0.6.
                            .Item("Fhyo5Sanshutsu22") = ShiireZeiCalc(blnKazeiUriage7,
                                                                      blnKazeiUriage10,
                                                                      .Item("Fhyo5Sanshutsu22Kbn"),
                                                                      .Item("Fhyo5Sanshutsu22"),
                                                                      sumKazeiUriage7KijitsuKin,
                                                                      sumKazeiUriage10KijitsuKin,
                                                                      sumShouhizei13KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.9D,
                                                                      0.6D)
                            ' Pair 1–5, rates 0.9 and 0.5.
                            .Item("Fhyo5Sanshutsu23") = ShiireZeiCalc(blnKazeiUriage7,
                                                                      blnKazeiUriage11,
                                                                      .Item("Fhyo5Sanshutsu23Kbn"),
                                                                      .Item("Fhyo5Sanshutsu23"),
                                                                      sumKazeiUriage7KijitsuKin,
                                                                      sumKazeiUriage11KijitsuKin,
                                                                      sumShouhizei13KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.9D,
                                                                      0.5D)
                            ' Pair 2–3. From here on the tax passed is business 2's (Shouhizei14),
                            ' the lower-numbered business of the pair.
                            .Item("Fhyo5Sanshutsu24") = ShiireZeiCalc(blnKazeiUriage8,
                                                                      blnKazeiUriage9,
                                                                      .Item("Fhyo5Sanshutsu24Kbn"),
                                                                      .Item("Fhyo5Sanshutsu24"),
                                                                      sumKazeiUriage8KijitsuKin,
                                                                      sumKazeiUriage9KijitsuKin,
                                                                      sumShouhizei14KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.8D,
                                                                      0.7D)
                            ' Pair 2–4, rates 0.8 and 0.6.
                            .Item("Fhyo5Sanshutsu25") = ShiireZeiCalc(blnKazeiUriage8,
                                                                      blnKazeiUriage10,
                                                                      .Item("Fhyo5Sanshutsu25Kbn"),
                                                                      .Item("Fhyo5Sanshutsu25"),
                                                                      sumKazeiUriage8KijitsuKin,
                                                                      sumKazeiUriage10KijitsuKin,
                                                                      sumShouhizei14KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.8D,
                                                                      0.6D)
                            ' Pair 2–5, rates 0.8 and 0.5.
                            .Item("Fhyo5Sanshutsu26") = ShiireZeiCalc(blnKazeiUriage8,
                                                                      blnKazeiUriage11,
                                                                      .Item("Fhyo5Sanshutsu26Kbn"),
                                                                      .Item("Fhyo5Sanshutsu26"),
                                                                      sumKazeiUriage8KijitsuKin,
                                                                      sumKazeiUriage11KijitsuKin,
                                                                      sumShouhizei14KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.8D,
                                                                      0.5D)
                            ' Pair 3–4, using business 3's tax (Shouhizei15) and rates 0.7 and
                            ' 0.6.
                            .Item("Fhyo5Sanshutsu27") = ShiireZeiCalc(blnKazeiUriage9,
                                                                      blnKazeiUriage10,
                                                                      .Item("Fhyo5Sanshutsu27Kbn"),
                                                                      .Item("Fhyo5Sanshutsu27"),
                                                                      sumKazeiUriage9KijitsuKin,
                                                                      sumKazeiUriage10KijitsuKin,
                                                                      sumShouhizei15KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.7D,
                                                                      0.6D)
                            ' Pair 3–5, rates 0.7 and 0.5.
                            .Item("Fhyo5Sanshutsu28") = ShiireZeiCalc(blnKazeiUriage9,
                                                                      blnKazeiUriage11,
                                                                      .Item("Fhyo5Sanshutsu28Kbn"),
                                                                      .Item("Fhyo5Sanshutsu28"),
                                                                      sumKazeiUriage9KijitsuKin,
                                                                      sumKazeiUriage11KijitsuKin,
                                                                      sumShouhizei15KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.7D,
                                                                      0.5D)
                            ' Pair 4–5, using business 4's tax (Shouhizei16) and rates 0.6 and
                            ' 0.5.
                            .Item("Fhyo5Sanshutsu29") = ShiireZeiCalc(blnKazeiUriage10,
                                                                      blnKazeiUriage11,
                                                                      .Item("Fhyo5Sanshutsu29Kbn"),
                                                                      .Item("Fhyo5Sanshutsu29"),
                                                                      sumKazeiUriage10KijitsuKin,
                                                                      sumKazeiUriage11KijitsuKin,
                                                                      sumShouhizei16KijitsuKin,
                                                                      .Item("Fhyo5Kingaku4"),
                                                                      .Item("Fhyo5KazeiUriage6"),
                                                                      .Item("Fhyo5Shouhizei12"),
                                                                      0.6D,
                                                                      0.5D)
                        End If
                    End If

                    ' Running maximum for the selection below. It starts at zero, so only a
                    ' strictly positive candidate can be selected.
                    Dim tmpLargestValue As Decimal = 0D

                    'Case1
                    If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu30SelectKbn")) = False Then
                        ' The candidates are scanned in column order 18 to 29 with a strict
                        ' greater-than test, so on a tie the lower column number is kept. Example:
                        ' 18 = 16,750 and 19 = 16,750 selects 18. The selector stores the column
                        ' number as a decimal, not the amount itself.
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu18"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 18D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu18"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu19"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 19D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu19"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu20"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 20D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu20"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu21"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 21D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu21"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu22"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 22D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu22"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu23"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 23D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu23"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu24"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 24D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu24"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu25"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 25D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu25"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu26"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 26D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu26"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu27"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 27D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu27"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu28"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 28D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu28"), False)
                        End If
                        If ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu29"), False) > tmpLargestValue Then
                            .Item("Fhyo5Sanshutsu30Select") = 29D
                            tmpLargestValue = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu29"), False)
                        End If
                    End If

                    'Case2
                    If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu30Kbn")) = False Then
                        ' This copies the amount of the selected column into Sanshutsu30. An
                        ' overridden Sanshutsu30Select is honoured here as well. A selector value
                        ' outside 18–29 matches no Case, so Sanshutsu30 keeps its earlier zero or
                        ' overridden value.
                        Select Case ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu30Select"), False)
                            Case 18D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu18"), False)
                            Case 19D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu19"), False)
                            Case 20D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu20"), False)
                            Case 21D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu21"), False)
                            Case 22D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu22"), False)
                            Case 23D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu23"), False)
                            Case 24D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu24"), False)
                            Case 25D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu25"), False)
                            Case 26D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu26"), False)
                            Case 27D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu27"), False)
                            Case 28D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu28"), False)
                            Case 29D
                                .Item("Fhyo5Sanshutsu30") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu29"), False)

                        End Select

                    End If
                End If
            End If

        End With
        '2023.02.20 変換後のデータセットを渡す T_Shz8perFhyo5Kani型項目チェック
        ds = DatasetLimitCheck(ds, "T_Shz8perFhyo5Kani", 99999999999999D, -99999999999999D)

        ' The dataset returned by DatasetLimitCheck is used from here on, so the row is fetched
        ' again from it instead of through drTarget.
        With ds.Tables("T_Shz8perFhyo5Kani").Rows(0)
            ' The five share percentages get narrower bounds than the dataset-wide check: at most
            ' 999.9 and at least 0.
            .Item("Fhyo5UriageRate7") = LimitCheck(.Item("Fhyo5UriageRate7"), 999.9D, 0D)
            .Item("Fhyo5UriageRate8") = LimitCheck(.Item("Fhyo5UriageRate8"), 999.9D, 0D)
            .Item("Fhyo5UriageRate9") = LimitCheck(.Item("Fhyo5UriageRate9"), 999.9D, 0D)
            .Item("Fhyo5UriageRate10") = LimitCheck(.Item("Fhyo5UriageRate10"), 999.9D, 0D)
            .Item("Fhyo5UriageRate11") = LimitCheck(.Item("Fhyo5UriageRate11"), 999.9D, 0D)
        End With

        ' The same dataset instance that was passed through the limit checks is returned, carrying
        ' all values written above.
        Return ds
    End Function
#End Region

#End Region

End Class
