' Computes the first row of T_Shz6ShuFhyo5Kani from six per-type sales amounts (KazeiUriage7 to
' 12) and from business flags in the first row of M_CmmKomonsakiInfo. Most computed fields have a
' companion ...Kbn flag. A false flag resets the field and lets the code recompute it; a true flag
' keeps the stored value, and later steps read that value as input. Data flows from the base
' amount (Kingaku1 to Kingaku4) down one of two paths: a one-type result in Kingaku5, or, for
' several types, ratios and per-type taxes, candidate results 20 to 36, and the chosen one in 37.
' Each step reads back values written by earlier steps through the same row, so the blocks must
' run in this order. The method ends with range checks and returns the DataSet.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data


Partial Public Class ShzCalcLogic

#Region "6種別集計"
    ''' <summary>
    ''' 5-2_2017 6種別集計
    ''' </summary>
    Public Function Shz6ShuFuhyo5(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Only row 0 of each table is used. If a table is absent, Tables(...) returns Nothing; if
        ' it is empty, Rows(0) throws. The caller must therefore supply both tables with at least
        ' one row.
        Dim drKani As DataRow = ds.Tables("T_Shz6ShuFhyo5Kani").Rows(0)
        ' Row 0 of the master supplies every flag that picks a path: JigyobunruiKbn (false takes
        ' the one-type path), HojinKojinKbn (whether Kingaku1 is taken from the sales table) and
        ' JigyoKbn1 to 6 (the rate on the one-type path).
        Dim drM As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        ' Holds working copies. Kin7 to Kin12 are the per-type sales and Kin14 to Kin19 the
        ' per-type taxes, each with a negative value replaced by zero, so a negative amount does
        ' not enter a ratio numerator or a weighted tax total.
        Dim steps As F5_6ShuCalc

        ' Inside this With, .Item(...) and drKani(...) address the same row, so a value written
        ' through one is seen at once by the next read through the other.
        With drKani
            ' On the one-type path, every lock flag below is cleared and the per-type sales are
            ' zeroed. The reset block that follows then zeroes every ratio, tax and candidate
            ' result, so among the amounts after Kingaku4 only Kingaku5 can end non-zero.
            ' Kingaku1Kbn is not cleared, so a locked Kingaku1 still holds on this path.
            If ShzNullReplace.NBool(drM("JigyobunruiKbn")) = False Then
                ' Clearing this lock lets the reset block below zero KazeiUriage6 as well,
                ' although the total is never recomputed on this path.
                .Item("Fhyo5KazeiUriage6Kbn") = False
                .Item("Fhyo5KazeiUriage7") = 0D                      '4種類の事業とみなして計算する金額
                .Item("Fhyo5UriageRate7Kbn") = False
                .Item("Fhyo5KazeiUriage8") = 0D
                .Item("Fhyo5UriageRate8Kbn") = False
                .Item("Fhyo5KazeiUriage9") = 0D
                .Item("Fhyo5UriageRate9Kbn") = False
                .Item("Fhyo5KazeiUriage10") = 0D
                .Item("Fhyo5UriageRate10Kbn") = False
                .Item("Fhyo5KazeiUriage11") = 0D
                .Item("Fhyo5UriageRate11Kbn") = False
                .Item("Fhyo5KazeiUriage12") = 0D
                .Item("Fhyo5UriageRate12Kbn") = False

                ' Tax locks 14 to 19 are cleared so their reset below always applies on this path.
                .Item("Fhyo5Shouhizei14Kbn") = False
                .Item("Fhyo5Shouhizei15Kbn") = False
                .Item("Fhyo5Shouhizei16Kbn") = False
                .Item("Fhyo5Shouhizei17Kbn") = False
                .Item("Fhyo5Shouhizei18Kbn") = False
                .Item("Fhyo5Shouhizei19Kbn") = False

                ' Candidate locks 20 to 36 are cleared here, followed by the selection lock and
                ' the lock on 37.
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
                .Item("Fhyo5Sanshutsu30Kbn") = False
                .Item("Fhyo5Sanshutsu31Kbn") = False
                .Item("Fhyo5Sanshutsu32Kbn") = False
                .Item("Fhyo5Sanshutsu33Kbn") = False
                .Item("Fhyo5Sanshutsu34Kbn") = False
                .Item("Fhyo5Sanshutsu35Kbn") = False
                .Item("Fhyo5Sanshutsu36Kbn") = False
                ' Clearing the selection lock makes the reset below put DBNull into
                ' Sanshutsu37Select, so no candidate stays selected on the one-type path.
                .Item("Fhyo5Sanshutsu37SelectKbn") = False
                .Item("Fhyo5Sanshutsu37Kbn") = False
            End If

            ' Kingaku5 and Shouhizei13 have no lock and start from zero on every run. Kingaku5
            ' therefore stays zero on the several-type path or when Kingaku4 is not positive, and
            ' Shouhizei13 stays zero on the one-type path.
            .Item("Fhyo5Kingaku5") = 0D
            .Item("Fhyo5Shouhizei13") = 0D                           'V273仮控除（販売）
            ' Cleared on each run so a type code from an earlier run does not survive. It is set
            ' again only when at least two types have sales and a ratio reaches 75.
            .Item("Fhyo5Sanshutsu21MinashiKbn") = DBNull.Value        'エラーメッセージ表示用

            '課税売上6
            If ShzNullReplace.NBool(.Item("Fhyo5KazeiUriage6Kbn")) = False Then
                ' From here on, each unlocked field is reset before any computation. A field that
                ' a later guard skips therefore ends as zero, not as a stale result. A locked
                ' field keeps its stored value, and the steps that follow read it as input.
                .Item("Fhyo5KazeiUriage6") = 0D
            End If

            '売上割合7
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate7Kbn")) = False Then
                ' An unlocked ratio keeps this zero when the total KazeiUriage6 is zero, because
                ' the ratio step is skipped in that case.
                .Item("Fhyo5UriageRate7") = 0D
            End If

            '売上割合8
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate8Kbn")) = False Then
                .Item("Fhyo5UriageRate8") = 0D
            End If

            '売上割合9
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate9Kbn")) = False Then
                .Item("Fhyo5UriageRate9") = 0D
            End If

            '売上割合10
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate10Kbn")) = False Then
                .Item("Fhyo5UriageRate10") = 0D
            End If

            '売上割合11
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate11Kbn")) = False Then
                .Item("Fhyo5UriageRate11") = 0D
            End If

            '売上割合12
            If ShzNullReplace.NBool(.Item("Fhyo5UriageRate12Kbn")) = False Then
                .Item("Fhyo5UriageRate12") = 0D
            End If

            '消費税額14
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei14Kbn")) = False Then
                ' Unlocked taxes are recomputed only on the several-type path; on the one-type
                ' path this zero is final.
                .Item("Fhyo5Shouhizei14") = 0D
            End If

            '消費税額15
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei15Kbn")) = False Then
                .Item("Fhyo5Shouhizei15") = 0D
            End If

            '消費税額16
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei16Kbn")) = False Then
                .Item("Fhyo5Shouhizei16") = 0D
            End If

            '消費税額17
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei17Kbn")) = False Then
                .Item("Fhyo5Shouhizei17") = 0D
            End If

            '消費税額18
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei18Kbn")) = False Then
                .Item("Fhyo5Shouhizei18") = 0D
            End If

            '消費税額19
            If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei19Kbn")) = False Then
                .Item("Fhyo5Shouhizei19") = 0D
            End If

            '課税売上5
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu20Kbn")) = False Then
                ' Sanshutsu20 is recomputed only on the several-type path with a positive
                ' Kingaku4; otherwise this zero, or a locked value, is final.
                .Item("Fhyo5Sanshutsu20") = 0D
            End If

            '最も課税売上に係る消費税額
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu21Kbn")) = False Then
                ' Sanshutsu21 is recomputed only when at least two types have positive sales and
                ' some ratio is 75 or more; in every other case it keeps this zero.
                .Item("Fhyo5Sanshutsu21") = 0D
            End If

            '課税売上に係る消費税額（１）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu22Kbn")) = False Then
                ' Sanshutsu22 to 36 are recomputed only when at least three types have positive
                ' sales and both the total and the tax sum are non-zero.
                .Item("Fhyo5Sanshutsu22") = 0D
            End If

            '課税売上に係る消費税額（２）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu23Kbn")) = False Then
                .Item("Fhyo5Sanshutsu23") = 0D
            End If

            '課税売上に係る消費税額（３）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu24Kbn")) = False Then
                .Item("Fhyo5Sanshutsu24") = 0D
            End If

            '課税売上に係る消費税額（４）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu25Kbn")) = False Then
                .Item("Fhyo5Sanshutsu25") = 0D
            End If

            '課税売上に係る消費税額（５）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu26Kbn")) = False Then
                .Item("Fhyo5Sanshutsu26") = 0D
            End If

            '課税売上に係る消費税額（６）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu27Kbn")) = False Then
                .Item("Fhyo5Sanshutsu27") = 0D
            End If

            '課税売上に係る消費税額（７）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu28Kbn")) = False Then
                .Item("Fhyo5Sanshutsu28") = 0D
            End If

            '課税売上に係る消費税額（８）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu29Kbn")) = False Then
                .Item("Fhyo5Sanshutsu29") = 0D
            End If

            '課税売上に係る消費税額（９）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu30Kbn")) = False Then
                .Item("Fhyo5Sanshutsu30") = 0D
            End If

            '課税売上に係る消費税額（１０）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu31Kbn")) = False Then
                .Item("Fhyo5Sanshutsu31") = 0D
            End If

            '課税売上に係る消費税額（１１）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu32Kbn")) = False Then
                .Item("Fhyo5Sanshutsu32") = 0D
            End If

            '課税売上に係る消費税額（１２）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu33Kbn")) = False Then
                .Item("Fhyo5Sanshutsu33") = 0D
            End If

            '課税売上に係る消費税額（１３）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu34Kbn")) = False Then
                .Item("Fhyo5Sanshutsu34") = 0D
            End If

            '課税売上に係る消費税額（１４）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu35Kbn")) = False Then
                .Item("Fhyo5Sanshutsu35") = 0D
            End If

            '課税売上に係る消費税額（１５）
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu36Kbn")) = False Then
                .Item("Fhyo5Sanshutsu36") = 0D
            End If

            '総額比例配分方式による課税仕入れ等の税額
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu37Kbn")) = False Then
                ' An unlocked Sanshutsu37 is later copied from the candidate named in
                ' Sanshutsu37Select; when no candidate is named, it keeps this zero.
                .Item("Fhyo5Sanshutsu37") = 0D
            End If

            '総額比例配分方式による課税仕入れ等の税額選択
            If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu37SelectKbn")) = False Then
                ' DBNull, not zero, marks that no candidate is chosen. The selection below writes
                ' a number here only when some candidate is above zero.
                .Item("Fhyo5Sanshutsu37Select") = DBNull.Value
            End If

            ' Kingaku1 is derived from the sales table only when all three hold: HojinKojinKbn is
            ' true, that table is in the DataSet, and Kingaku1 is unlocked. Otherwise the stored
            ' Kingaku1 is used as it stands.
            If ShzNullReplace.NBool(drM("HojinKojinKbn")) = True Then  '法人または個人の場合

                ' Contains checks the table by name, so a DataSet without the sales table skips
                ' the derivation instead of failing on Rows(0).
                If ds.Tables.Contains("T_ShzV272KazeiUriage") Then

                    ' A locked Kingaku1 keeps its stored amount, and the sales table is not read
                    ' at all.
                    If ShzNullReplace.NBool(.Item("Fhyo5Kingaku1Kbn")) = False Then

                        ' Kingaku1 is set in two steps. First KazeiUriageKingaku17 goes through
                        ' Math.RoundDown at digit -3. Then that stored value is multiplied by 6.3,
                        ' divided by 100 and passed through Math.RoundDown at digit 0. Example:
                        ' 1,000,000 stays 1,000,000 and becomes 63,000. The second statement reads
                        ' Kingaku1 back, so the two must stay in this order.
                        Dim drV272 As DataRow = ds.Tables("T_ShzV272KazeiUriage").Rows(0)

                        '課税売上産出（1-(1)a:a+(1-(2))b ・ 5-2-(1)⑨)
                        .Item("Fhyo5Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(drV272("KazeiUriageKingaku17"), False), -3)
                        '課税売上5％相当額
                        .Item("Fhyo5Kingaku1") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku1"), False) * CDec(63 / 10) / 100, 0)
                    End If

                End If

            End If

            ''逆算処理(5-2 17.A) ※逆算処理は、項目にロックをかけない
            .Item("Fhyo5Kingaku4") = ShzNullReplace.NDec(.Item("Fhyo5Kingaku1"), False) + ShzNullReplace.NDec(.Item("Fhyo5Kingaku2"), False) - ShzNullReplace.NDec(.Item("Fhyo5Kingaku3"), False)

            ' Kingaku4 has no lock and is recomputed on every run as Kingaku1 + Kingaku2 -
            ' Kingaku3, floored at zero. Example: 63,000 + 5,000 - 8,000 = 60,000, while 63,000 +
            ' 0 - 70,000 = -7,000 becomes 0. This check reads the value just written, through
            ' drKani.
            If ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) < 0 Then .Item("Fhyo5Kingaku4") = 0D

            '以下、課税売上額をもとに計算

            steps.Kin7 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage7"), False) < 0, 0D, drKani("Fhyo5KazeiUriage7")), False)
            ' Each copy takes the stored sales of one type and replaces a negative value with 0.
            ' Example: -300 becomes 0 and 1,200 stays 1,200. The copies are taken before the path
            ' is chosen, but only the several-type path reads them.
            steps.Kin8 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage8"), False) < 0, 0D, drKani("Fhyo5KazeiUriage8")), False)
            steps.Kin9 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage9"), False) < 0, 0D, drKani("Fhyo5KazeiUriage9")), False)
            steps.Kin10 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage10"), False) < 0, 0D, drKani("Fhyo5KazeiUriage10")), False)
            steps.Kin11 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage11"), False) < 0, 0D, drKani("Fhyo5KazeiUriage11")), False)
            steps.Kin12 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage12"), False) < 0, 0D, drKani("Fhyo5KazeiUriage12")), False)

            If ShzNullReplace.NBool(drM("JigyobunruiKbn")) = False Then  '事業が一種の場合(5-2 17.C(a))
                ' A zero Kingaku4 leaves Kingaku5 at the zero set at the start.
                If ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) > 0 Then
                    ' JigyoKbn1 to 6 are tested in order, and the first true flag sets the rate:
                    ' 0.9, 0.8, 0.7, 0.6, 0.5 or 0.4. Example: Kingaku4 of 60,000 with only
                    ' JigyoKbn3 true gives 60,000 × 0.7 = 42,000 before Math.RoundDown at digit 0.
                    If ShzNullReplace.NBool(drM("JigyoKbn1")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * CDec(9 / 10), 0)
                    ElseIf ShzNullReplace.NBool(drM("JigyoKbn2")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * CDec(8 / 10), 0)
                    ElseIf ShzNullReplace.NBool(drM("JigyoKbn3")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * CDec(7 / 10), 0)
                    ElseIf ShzNullReplace.NBool(drM("JigyoKbn4")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * CDec(6 / 10), 0)
                    ElseIf ShzNullReplace.NBool(drM("JigyoKbn5")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * CDec(5 / 10), 0)
                    ElseIf ShzNullReplace.NBool(drM("JigyoKbn6")) Then
                        .Item("Fhyo5Kingaku5") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * CDec(4 / 10), 0)
                    Else
                        ' When no JigyoKbn flag is true, the fallback rate is 0.8, the same as
                        ' JigyoKbn2.
                        .Item("Fhyo5Kingaku5") = Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5Kingaku4"), False) * CDec(8 / 10), 0)
                    End If
                End If
            Else
                ' Several-type path. A locked KazeiUriage6 is kept and used as the divisor of
                ' every ratio below.
                If ShzNullReplace.NBool(.Item("Fhyo5KazeiUriage6Kbn")) = False Then
                    ' An unlocked total is the plain sum of the stored KazeiUriage7 to 12,
                    ' negatives included, floored at zero afterwards. The ratios then divide the
                    ' zero-floored Kin copies by it. Example: 600, -100 and 400 sum to 900, while
                    ' Kin8 is 0, so the ratios come from 600/900 and 400/900.
                    .Item("Fhyo5KazeiUriage6") = ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) + ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) + ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) + ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) + ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) + ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage12"), False)
                    '課税売上6
                    If ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) < 0 Then .Item("Fhyo5KazeiUriage6") = 0D
                End If

                '計算前に額が０でないかをチェックする
                If ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) <> 0 Then
                    '売上割合7
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate7Kbn")) = False Then
                        ' Each ratio is Kin / total × 100, passed through Math.RoundDown at one
                        ' decimal and capped at 100. Example: 600 / 900 × 100 = 66.66... and 400 /
                        ' 900 × 100 = 44.44.... The cap is reached when a negative amount shrinks
                        ' the total: 1,000 and -500 give a total of 500 and 200 for type 7, which
                        ' becomes 100. A locked total smaller than a type's sales also hits the
                        ' cap.
                        .Item("Fhyo5UriageRate7") = Math.RoundDown(CDec(steps.Kin7 / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) > 100 Then .Item("Fhyo5UriageRate7") = 100D
                    End If
                    '売上割合8
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate8Kbn")) = False Then
                        .Item("Fhyo5UriageRate8") = Math.RoundDown(CDec(steps.Kin8 / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) > 100 Then .Item("Fhyo5UriageRate8") = 100D
                    End If
                    '売上割合9
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate9Kbn")) = False Then
                        .Item("Fhyo5UriageRate9") = Math.RoundDown(CDec(steps.Kin9 / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) > 100 Then .Item("Fhyo5UriageRate9") = 100D
                    End If
                    '売上割合10
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate10Kbn")) = False Then
                        .Item("Fhyo5UriageRate10") = Math.RoundDown(CDec(steps.Kin10 / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) > 100 Then .Item("Fhyo5UriageRate10") = 100D
                    End If
                    '売上割合11
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate11Kbn")) = False Then
                        .Item("Fhyo5UriageRate11") = Math.RoundDown(CDec(steps.Kin11 / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) > 100 Then .Item("Fhyo5UriageRate11") = 100D
                    End If
                    '売上割合12
                    If ShzNullReplace.NBool(.Item("Fhyo5UriageRate12Kbn")) = False Then
                        ' A locked ratio skips this formula and keeps its stored value, and the 75
                        ' test below still reads it.
                        .Item("Fhyo5UriageRate12") = Math.RoundDown(CDec(steps.Kin12 / ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False)) * 100, 1)
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate12"), False) > 100 Then .Item("Fhyo5UriageRate12") = 100D
                    End If

                End If

                '消費税額14
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei14Kbn")) = False Then
                    ' Each per-type tax uses the stored sales, not the floored Kin copy, so a
                    ' negative amount yields a negative tax. The sales are multiplied by 6.3,
                    ' divided by 100 and passed through Math.RoundDown at digit 0. Example:
                    ' 1,000,000 gives 63,000 and 500,000 gives 31,500. The taxes are computed
                    ' whether or not the total is zero.
                    .Item("Fhyo5Shouhizei14") = Math.RoundDown(CDec(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage7"), False) * CDec(63 / 10) / 100), 0)
                End If
                '消費税額15
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei15Kbn")) = False Then
                    .Item("Fhyo5Shouhizei15") = Math.RoundDown(CDec(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage8"), False) * CDec(63 / 10) / 100), 0)
                End If
                '消費税額16
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei16Kbn")) = False Then
                    .Item("Fhyo5Shouhizei16") = Math.RoundDown(CDec(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage9"), False) * CDec(63 / 10) / 100), 0)
                End If
                '消費税額17
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei17Kbn")) = False Then
                    .Item("Fhyo5Shouhizei17") = Math.RoundDown(CDec(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage10"), False) * CDec(63 / 10) / 100), 0)
                End If
                '消費税額18
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei18Kbn")) = False Then
                    .Item("Fhyo5Shouhizei18") = Math.RoundDown(CDec(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage11"), False) * CDec(63 / 10) / 100), 0)
                End If
                '消費税額19
                If ShzNullReplace.NBool(.Item("Fhyo5Shouhizei19Kbn")) = False Then
                    .Item("Fhyo5Shouhizei19") = Math.RoundDown(CDec(ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage12"), False) * CDec(63 / 10) / 100), 0)
                End If

                ' Kin14 to Kin19 re-read the taxes just written, or the locked ones, with
                ' negatives replaced by 0. As a result, the tax sum, the weights in Sanshutsu20
                ' and the pair calls count only non-negative taxes.
                steps.Kin14 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5Shouhizei14"), False) < 0, 0D, drKani("Fhyo5Shouhizei14")), False)
                steps.Kin15 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5Shouhizei15"), False) < 0, 0D, drKani("Fhyo5Shouhizei15")), False)
                steps.Kin16 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5Shouhizei16"), False) < 0, 0D, drKani("Fhyo5Shouhizei16")), False)
                steps.Kin17 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5Shouhizei17"), False) < 0, 0D, drKani("Fhyo5Shouhizei17")), False)
                steps.Kin18 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5Shouhizei18"), False) < 0, 0D, drKani("Fhyo5Shouhizei18")), False)
                steps.Kin19 = ShzNullReplace.NDec(IIf(ShzNullReplace.NDec(drKani("Fhyo5Shouhizei19"), False) < 0, 0D, drKani("Fhyo5Shouhizei19")), False)

                ' Example: taxes of 63,000, 0 and 31,500 give 94,500. This sum must be written
                ' before the Sanshutsu20 step, which reads it back through drKani as its divisor.
                .Item("Fhyo5Shouhizei13") = steps.Kin14 + steps.Kin15 + steps.Kin16 + steps.Kin17 + steps.Kin18 + steps.Kin19 'V273仮控除（販売）

                ' The candidates, the selection and 37 all need a positive Kingaku4. With Kingaku4
                ' at zero, each keeps its reset value or its locked value.
                If ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) > 0 Then

                    '総額比例配分方式による課税仕入等の税額
                    If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu20Kbn")) = False Then
                        ' A zero tax sum would make the divisor below zero, so Sanshutsu20 is set
                        ' to zero instead.
                        If ShzNullReplace.NDec(drKani("Fhyo5Shouhizei13"), False) = 0 Then
                            .Item("Fhyo5Sanshutsu20") = 0D
                        Else
                            ' Each floored tax is weighted by its type's rate, from 0.9 for type 7
                            ' down to 0.4 for type 12, and each product goes through
                            ' Math.RoundDown at digit 0. Kingaku4 is multiplied by the sum of
                            ' these products and divided by the tax sum. Example: taxes of 63,000
                            ' (type 7) and 31,500 (type 9) give 56,700 + 22,050 = 78,750, and
                            ' 60,000 × 78,750 / 94,500 = 50,000.
                            .Item("Fhyo5Sanshutsu20") =
                                Math.RoundDown(
                                    ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) *
                                    (
                                     Math.RoundDown(steps.Kin14 * CDec(9 / 10), 0) +
                                     Math.RoundDown(steps.Kin15 * CDec(8 / 10), 0) +
                                     Math.RoundDown(steps.Kin16 * CDec(7 / 10), 0) +
                                     Math.RoundDown(steps.Kin17 * CDec(6 / 10), 0) +
                                     Math.RoundDown(steps.Kin18 * CDec(5 / 10), 0) +
                                     Math.RoundDown(steps.Kin19 * CDec(4 / 10), 0)
                                    ) / ShzNullReplace.NDec(drKani("Fhyo5Shouhizei13"), False), 0
                                )
                        End If
                    End If

                    '課税売上計算
                    Dim flgKin7Non0 As Boolean = (ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage7"), False) > 0)
                    ' The flags test the stored sales directly, so each one is true exactly when
                    ' the matching Kin copy is above zero. They feed cnt and the pair calls.
                    Dim flgKin8Non0 As Boolean = (ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage8"), False) > 0)
                    Dim flgKin9Non0 As Boolean = (ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage9"), False) > 0)
                    Dim flgKin10Non0 As Boolean = (ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage10"), False) > 0)
                    Dim flgKin11Non0 As Boolean = (ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage11"), False) > 0)
                    Dim flgKin12Non0 As Boolean = (ShzNullReplace.NDec(drKani("Fhyo5KazeiUriage12"), False) > 0)

                    ' cnt counts the types whose stored sales are positive, so a negative amount
                    ' does not count as a type with sales. A count over 1 enables the 75% method
                    ' (21), and a count over 2 enables the pair methods (22 to 36).
                    Dim cnt As Integer = 0
                    ' Example: sales of 600, 0, 400, 0, 0, 0 give cnt 2. That runs the 75 test but
                    ' not the pair calls.
                    If flgKin7Non0 = True Then cnt += 1
                    If flgKin8Non0 = True Then cnt += 1
                    If flgKin9Non0 = True Then cnt += 1
                    If flgKin10Non0 = True Then cnt += 1
                    If flgKin11Non0 = True Then cnt += 1
                    If flgKin12Non0 = True Then cnt += 1

                    If cnt > 1 Then
                        If Not ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu21Kbn")) Then
                            ' The tests run from type 12 up to type 7, and each hit overwrites the
                            ' one before. When more than one ratio reaches 75, the lowest-numbered
                            ' type, which has the highest rate, wins. Example: ratio 9 at 80 with
                            ' Kingaku4 of 60,000 gives 60,000 × 0.7 = 42,000. With no ratio at 75
                            ' or more, Sanshutsu21 keeps its reset zero.
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate12"), False) >= 75 Then .Item("Fhyo5Sanshutsu21") = Math.RoundDown(ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) * CDec(4 / 10), 0)
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) >= 75 Then .Item("Fhyo5Sanshutsu21") = Math.RoundDown(ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) * CDec(5 / 10), 0)
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) >= 75 Then .Item("Fhyo5Sanshutsu21") = Math.RoundDown(ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) * CDec(6 / 10), 0)
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) >= 75 Then .Item("Fhyo5Sanshutsu21") = Math.RoundDown(ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) * CDec(7 / 10), 0)
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) >= 75 Then .Item("Fhyo5Sanshutsu21") = Math.RoundDown(ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) * CDec(8 / 10), 0)
                            If ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) >= 75 Then .Item("Fhyo5Sanshutsu21") = Math.RoundDown(ShzNullReplace.NDec(drKani("Fhyo5Kingaku4"), False) * CDec(9 / 10), 0)
                        End If
                        ' The type code 1 to 6 follows the same precedence as above. It is written
                        ' even when Sanshutsu21 is locked, so it reflects the current ratios
                        ' rather than the locked amount.
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate12"), False) >= 75 Then .Item("Fhyo5Sanshutsu21MinashiKbn") = "6"
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate11"), False) >= 75 Then .Item("Fhyo5Sanshutsu21MinashiKbn") = "5"
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate10"), False) >= 75 Then .Item("Fhyo5Sanshutsu21MinashiKbn") = "4"
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate9"), False) >= 75 Then .Item("Fhyo5Sanshutsu21MinashiKbn") = "3"
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate8"), False) >= 75 Then .Item("Fhyo5Sanshutsu21MinashiKbn") = "2"
                        If ShzNullReplace.NDec(.Item("Fhyo5UriageRate7"), False) >= 75 Then .Item("Fhyo5Sanshutsu21MinashiKbn") = "1"
                    End If

                    ' The pair calls pass Kin14 to Kin18 as the first type's tax. Kin19 is never
                    ' passed because type 12 is never the first of a pair. Any type with no sales
                    ' sends a false flag into its pairs.
                    If cnt > 2 Then
                        ' The 15 calls below cover every pair of types 7 to 12, always as
                        ' (higher-rate type, lower-rate type). Each call gets the two positive
                        ' flags, the method's own lock flag and current value, the two floored
                        ' sales, the floored tax of the first type, Kingaku4, the total,
                        ' Shouhizei13 and the two deemed rates. This guard keeps a zero total
                        ' or a zero tax sum from reaching any of them. When fewer than three
                        ' types have sales, these methods keep the zero set at the start
                        ' unless they are locked.
                        If ShzNullReplace.NDec(.Item("Fhyo5KazeiUriage6"), False) <> 0 AndAlso ShzNullReplace.NDec(.Item("Fhyo5Shouhizei13"), False) <> 0 Then

                            '課税売上に係る消費税額22
                            .Item("Fhyo5Sanshutsu22") = ShiireZeiCalc(flgKin7Non0, flgKin8Non0, .Item("Fhyo5Sanshutsu22Kbn"), .Item("Fhyo5Sanshutsu22"), steps.Kin7, steps.Kin8, steps.Kin14, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 9 / 10, 8 / 10)
                            '課税売上に係る消費税額23
                            .Item("Fhyo5Sanshutsu23") = ShiireZeiCalc(flgKin7Non0, flgKin9Non0, .Item("Fhyo5Sanshutsu23Kbn"), .Item("Fhyo5Sanshutsu23"), steps.Kin7, steps.Kin9, steps.Kin14, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 9 / 10, 7 / 10)
                            '課税売上に係る消費税額24
                            .Item("Fhyo5Sanshutsu24") = ShiireZeiCalc(flgKin7Non0, flgKin10Non0, .Item("Fhyo5Sanshutsu24Kbn"), .Item("Fhyo5Sanshutsu24"), steps.Kin7, steps.Kin10, steps.Kin14, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 9 / 10, 6 / 10)
                            '課税売上に係る消費税額25
                            .Item("Fhyo5Sanshutsu25") = ShiireZeiCalc(flgKin7Non0, flgKin11Non0, .Item("Fhyo5Sanshutsu25Kbn"), .Item("Fhyo5Sanshutsu25"), steps.Kin7, steps.Kin11, steps.Kin14, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 9 / 10, 5 / 10)
                            '課税売上に係る消費税額26
                            .Item("Fhyo5Sanshutsu26") = ShiireZeiCalc(flgKin7Non0, flgKin12Non0, .Item("Fhyo5Sanshutsu26Kbn"), .Item("Fhyo5Sanshutsu26"), steps.Kin7, steps.Kin12, steps.Kin14, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 9 / 10, 4 / 10)

                            '課税売上に係る消費税額27
                            .Item("Fhyo5Sanshutsu27") = ShiireZeiCalc(flgKin8Non0, flgKin9Non0, .Item("Fhyo5Sanshutsu27Kbn"), .Item("Fhyo5Sanshutsu27"), steps.Kin8, steps.Kin9, steps.Kin15, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 8 / 10, 7 / 10)
                            '課税売上に係る消費税額28
                            .Item("Fhyo5Sanshutsu28") = ShiireZeiCalc(flgKin8Non0, flgKin10Non0, .Item("Fhyo5Sanshutsu28Kbn"), .Item("Fhyo5Sanshutsu28"), steps.Kin8, steps.Kin10, steps.Kin15, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 8 / 10, 6 / 10)
                            '課税売上に係る消費税額29
                            .Item("Fhyo5Sanshutsu29") = ShiireZeiCalc(flgKin8Non0, flgKin11Non0, .Item("Fhyo5Sanshutsu29Kbn"), .Item("Fhyo5Sanshutsu29"), steps.Kin8, steps.Kin11, steps.Kin15, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 8 / 10, 5 / 10)
                            '課税売上に係る消費税額30
                            .Item("Fhyo5Sanshutsu30") = ShiireZeiCalc(flgKin8Non0, flgKin12Non0, .Item("Fhyo5Sanshutsu30Kbn"), .Item("Fhyo5Sanshutsu30"), steps.Kin8, steps.Kin12, steps.Kin15, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 8 / 10, 4 / 10)

                            '課税売上に係る消費税額31
                            .Item("Fhyo5Sanshutsu31") = ShiireZeiCalc(flgKin9Non0, flgKin10Non0, .Item("Fhyo5Sanshutsu31Kbn"), .Item("Fhyo5Sanshutsu31"), steps.Kin9, steps.Kin10, steps.Kin16, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 7 / 10, 6 / 10)
                            '課税売上に係る消費税額32
                            .Item("Fhyo5Sanshutsu32") = ShiireZeiCalc(flgKin9Non0, flgKin11Non0, .Item("Fhyo5Sanshutsu32Kbn"), .Item("Fhyo5Sanshutsu32"), steps.Kin9, steps.Kin11, steps.Kin16, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 7 / 10, 5 / 10)
                            '課税売上に係る消費税額33
                            .Item("Fhyo5Sanshutsu33") = ShiireZeiCalc(flgKin9Non0, flgKin12Non0, .Item("Fhyo5Sanshutsu33Kbn"), .Item("Fhyo5Sanshutsu33"), steps.Kin9, steps.Kin12, steps.Kin16, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 7 / 10, 4 / 10)

                            '課税売上に係る消費税額34
                            .Item("Fhyo5Sanshutsu34") = ShiireZeiCalc(flgKin10Non0, flgKin11Non0, .Item("Fhyo5Sanshutsu34Kbn"), .Item("Fhyo5Sanshutsu34"), steps.Kin10, steps.Kin11, steps.Kin17, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 6 / 10, 5 / 10)
                            '課税売上に係る消費税額35
                            .Item("Fhyo5Sanshutsu35") = ShiireZeiCalc(flgKin10Non0, flgKin12Non0, .Item("Fhyo5Sanshutsu35Kbn"), .Item("Fhyo5Sanshutsu35"), steps.Kin10, steps.Kin12, steps.Kin17, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 6 / 10, 4 / 10)

                            '課税売上に係る消費税額36
                            .Item("Fhyo5Sanshutsu36") = ShiireZeiCalc(flgKin11Non0, flgKin12Non0, .Item("Fhyo5Sanshutsu36Kbn"), .Item("Fhyo5Sanshutsu36"), steps.Kin11, steps.Kin12, steps.Kin18, drKani("Fhyo5Kingaku4"), drKani("Fhyo5KazeiUriage6"), drKani("Fhyo5Shouhizei13"), 5 / 10, 4 / 10)
                        End If

                    End If

                    '総額比例配分方式による課税仕入れ等の税額37
                    Dim iSanshutsu37 As Decimal = 0
                    ' An unlocked selection scans candidates 20 to 36 in order, comparing each
                    ' with a running maximum that starts at 0 using a strict greater-than. Only a
                    ' positive amount can be chosen, and on a tie the lower number wins. Example:
                    ' 20 = 50,000 and 21 = 54,000 select 21; if both were 50,000, 20 would stay
                    ' selected. If every candidate is zero or below, the selection stays DBNull.
                    If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu37SelectKbn")) = False Then
                        ' The reads go through drKani, so a locked candidate competes with its
                        ' stored amount exactly like a computed one.
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu20"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 20D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu20"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu21"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 21D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu21"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu22"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 22D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu22"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu23"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 23D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu23"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu24"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 24D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu24"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu25"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 25D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu25"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu26"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 26D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu26"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu27"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 27D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu27"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu28"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 28D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu28"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu29"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 29D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu29"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu30"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 30D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu30"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu31"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 31D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu31"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu32"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 32D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu32"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu33"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 33D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu33"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu34"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 34D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu34"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu35"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 35D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu35"), False)
                        End If
                        If ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu36"), False) > iSanshutsu37 Then
                            .Item("Fhyo5Sanshutsu37Select") = 36D
                            iSanshutsu37 = ShzNullReplace.NDec(drKani("Fhyo5Sanshutsu36"), False)
                        End If
                    End If

                    ' An unlocked 37 copies the candidate whose number is in Sanshutsu37Select,
                    ' whether the scan above chose it or the selection was locked. A locked
                    ' selection can therefore point to a candidate that is not the largest. A
                    ' number outside 20 to 36 matches no Case and leaves 37 at its reset zero.
                    If ShzNullReplace.NBool(.Item("Fhyo5Sanshutsu37Kbn")) = False Then
                        ' The selection is read as a decimal, so the 20D to 36D values written by
                        ' the scan match the integer Case labels.
                        Select Case ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu37Select"), False)
                            Case 20
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu20"), False)
                            Case 21
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu21"), False)
                            Case 22
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu22"), False)
                            Case 23
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu23"), False)
                            Case 24
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu24"), False)
                            Case 25
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu25"), False)
                            Case 26
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu26"), False)
                            Case 27
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu27"), False)
                            Case 28
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu28"), False)
                            Case 29
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu29"), False)
                            Case 30
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu30"), False)
                            Case 31
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu31"), False)
                            Case 32
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu32"), False)
                            Case 33
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu33"), False)
                            Case 34
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu34"), False)
                            Case 35
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu35"), False)
                            Case 36
                                .Item("Fhyo5Sanshutsu37") = ShzNullReplace.NDec(.Item("Fhyo5Sanshutsu36"), False)
                        End Select
                    End If

                End If
            End If

        End With
        '小数丸め処理

        ds = DatasetLimitCheck(ds, "T_Shz6ShuFhyo5Kani", 99999999999999D, -99999999999999D)
        ' DatasetLimitCheck receives the whole table with bounds of 99,999,999,999,999 and
        ' -99,999,999,999,999. Its result replaces ds, so the row is fetched again from the
        ' returned DataSet instead of through drKani.
        With ds.Tables("T_Shz6ShuFhyo5Kani").Rows(0)
            '売上割合7-12
            .Item("Fhyo5UriageRate7") = LimitCheck(.Item("Fhyo5UriageRate7"), 999.9D, 0D)
            ' Like the ratio-7 line above it, each ratio gets its own LimitCheck with 999.9 and 0,
            ' a much narrower range than the amounts. It runs after the table-wide check.
            .Item("Fhyo5UriageRate8") = LimitCheck(.Item("Fhyo5UriageRate8"), 999.9D, 0D)
            .Item("Fhyo5UriageRate9") = LimitCheck(.Item("Fhyo5UriageRate9"), 999.9D, 0D)
            .Item("Fhyo5UriageRate10") = LimitCheck(.Item("Fhyo5UriageRate10"), 999.9D, 0D)
            .Item("Fhyo5UriageRate11") = LimitCheck(.Item("Fhyo5UriageRate11"), 999.9D, 0D)
            .Item("Fhyo5UriageRate12") = LimitCheck(.Item("Fhyo5UriageRate12"), 999.9D, 0D)
        End With
        ' Returns the DataSet assigned from DatasetLimitCheck, with the ratio checks applied to
        ' its row 0.
        Return ds

    End Function

#End Region

End Class
