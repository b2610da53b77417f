' Fills in the computed columns of the first row of T_ShzVR051Fhyo2_3Ippan, a consumption-tax
' schedule, from the client, base, sales, purchase and return rows held in the same DataSet. For
' corporations, figures are first copied from the sales, purchase and ten-percent calculation
' tables into each column whose matching ...Kbn flag is false; a true flag marks an amount set by
' hand, and the code leaves it alone. Totals, the taxable-sales ratio and the deductible tax for
' each rate are then computed in a fixed order, because each later column reads earlier ones back
' from the same row. A threshold check and the ratio together choose one of three proration modes,
' whose result feeds columns (26) and (27). Finally every amount is passed through the limit
' checks.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "消費税 計算（052423消費税率計算以降）"

    'ADD 2024/10/16 標準税率計算対応 --- START

    ''' <summary>
    ''' 消費税（付表２－３）計算
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="ds">消費税情報データテーブル</param>
    ''' <returns>消費税情報データテーブル</returns>
    Public Function ShzVR051Fuhyo23(ByVal userContext As UserContextData, _
                                    ByVal ds As System.Data.DataSet) As System.Data.DataSet

        ' When the schedule table is absent, the DataSet is handed back untouched and none of the
        ' tables below are read.
        If Not ds.Tables.Contains("T_ShzVR051Fhyo2_3Ippan") Then Return ds

        '計算情報取得
        Dim dr As System.Data.DataRow = ds.Tables("T_ShzVR051Fhyo2_3Ippan").Rows(0)
        ' Only the first row of each table is used, and these two tables are expected to exist
        ' with at least one row.
        Dim drKomonsaki As System.Data.DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        Dim drBase As System.Data.DataRow = ds.Tables("T_ShzBase").Rows(0)

        ' The four source rows stay Nothing unless the client is a corporation and both VR060
        ' tables exist, so they may be read only inside that block.
        Dim drUriage As System.Data.DataRow = Nothing   '課税売上税額情報
        Dim drShiire As System.Data.DataRow = Nothing   '課税仕入税額情報
        Dim drT05x01x As System.Data.DataRow = Nothing  '10%税率用課税売上・貸倒回収消費税額計算表（６号の１様式）
        Dim drT05x02x As System.Data.DataRow = Nothing  '10%税率用課税売上・貸倒回収消費税額計算表（６号の２様式）

        '法人のときのみ、課税売上税額情報、課税仕入税額情報を取得する
        If ShzNullReplace.NBool(drKomonsaki("HojinKojinKbn")) Then
            ' If either VR060 table is missing, columns (1A) through (11B) keep whatever values
            ' are already stored in the row.
            If ds.Tables.Contains("T_ShzVR060KazeiUriage") AndAlso _
               ds.Tables.Contains("T_ShzVR060KazeiShiire") Then
                drUriage = ds.Tables("T_ShzVR060KazeiUriage").Rows(0)
                drShiire = ds.Tables("T_ShzVR060KazeiShiire").Rows(0)

                ' The two ten-percent calculation tables are read without a Contains check, so
                ' they must be present whenever the VR060 tables are.
                drT05x01x = ds.Tables("T_Shz10PerT05x01x").Rows(0)
                drT05x02x = ds.Tables("T_Shz10PerT05x02x").Rows(0)

                '付表２－３(1A)欄 項目金額が更正の場合、5号の１様式(15)、特例居住の場合、5号の1様式(16)、いずれでもない場合、課税売上額⑪を参照する
                If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku1AKbn")) Then
                    ' KeigenTokurei5_1Kbn is tested before KeigenTokurei5_2Kbn, so when both flags
                    ' are set the 5-1 source wins.
                    If ShzNullReplace.NBool(drBase("KeigenTokurei5_1Kbn")) Then     'ヘッダの軽減売上割合に関する特例　にチェックが入っている場合
                        ' Source for (1A) under the 5-1 special case.
                        dr("Fhyo2_3Kingaku1A") = ShzNullReplace.NDec(drT05x01x("Kingaku10"), False)
                    ElseIf ShzNullReplace.NBool(drBase("KeigenTokurei5_2Kbn")) Then '令和5年10月1日を含む課税期間の軽減売上割合の特例（2割特例）
                        ' Source for (1A) under the 5-2 special case.
                        dr("Fhyo2_3Kingaku1A") = ShzNullReplace.NDec(drT05x02x("Kingaku12"), False)
                    Else
                        ' With neither special case set, (1A) comes from the ordinary sales
                        ' figure.
                        dr("Fhyo2_3Kingaku1A") = ShzNullReplace.NDec(drUriage("KazeiUriageKingaku11"), False)
                    End If
                End If

                '付表２－３(1B)欄 項目金額が更正の場合、5号の１様式(18)、特例居住の場合、5号の1様式(19)、いずれでもない場合、課税売上額⑫を参照する
                If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku1BKbn")) Then
                    ' Same priority as (1A), but drawn from the next column of each source row.
                    If ShzNullReplace.NBool(drBase("KeigenTokurei5_1Kbn")) Then     'ヘッダの軽減売上割合に関する特例　にチェックが入っている場合
                        ' Source for (1B) under the 5-1 special case.
                        dr("Fhyo2_3Kingaku1B") = ShzNullReplace.NDec(drT05x01x("Kingaku11"), False)
                    ElseIf ShzNullReplace.NBool(drBase("KeigenTokurei5_2Kbn")) Then '令和5年10月1日を含む課税期間の軽減売上割合の特例（2割特例）
                        ' Source for (1B) under the 5-2 special case.
                        dr("Fhyo2_3Kingaku1B") = ShzNullReplace.NDec(drT05x02x("Kingaku13"), False)
                    Else
                        ' With neither special case set, (1B) comes from the ordinary sales
                        ' figure.
                        dr("Fhyo2_3Kingaku1B") = ShzNullReplace.NDec(drUriage("KazeiUriageKingaku12"), False)
                    End If
                End If

                '付表２－３(9A)欄 項目金額が更正の場合、課税仕入額⑪(8%軽減対象資産のみ)を参照する
                If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku9AKbn")) Then dr("Fhyo2_3Kingaku9A") = ShzNullReplace.NDec(drShiire("KazeiShiireZeikomi11"), False)

                '付表２－３(9B)欄 項目金額が更正の場合、課税仕入額⑫(10%標準税率対象資産のみ)を参照する
                If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku9BKbn")) Then dr("Fhyo2_3Kingaku9B") = ShzNullReplace.NDec(drShiire("KazeiShiireZeikomi12"), False)

                '付表２－３(11A)欄 項目金額が更正の場合、課税仕入額⑬を参照する
                If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku11AKbn")) Then dr("Fhyo2_3Kingaku11A") = ShzNullReplace.NDec(drShiire("KazeiShiireZeikomi13"), False)

                '付表２－３(11B)欄 項目金額が更正の場合、課税仕入額⑭を参照する
                If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku11BKbn")) Then dr("Fhyo2_3Kingaku11B") = ShzNullReplace.NDec(drShiire("KazeiShiireZeikomi14"), False)
            End If
        End If

        '付表２－３(1C)欄 (1A)欄～(1B)欄の合計額とする
        dr("Fhyo2_3Kingaku1C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku1A"), False) + _
                                 ShzNullReplace.NDec(dr("Fhyo2_3Kingaku1B"), False)

        '付表２－３(4C)欄 (1C)欄～(3C)欄の合計額とする
        dr("Fhyo2_3Kingaku4C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku1C"), False) + _
                                 ShzNullReplace.NDec(dr("Fhyo2_3Kingaku2C"), False) + _
                                 ShzNullReplace.NDec(dr("Fhyo2_3Kingaku3C"), False)
        '上記額が負となる場合は0とする
        If ShzNullReplace.NDec(dr("Fhyo2_3Kingaku4C"), False) < 0 Then
            ' A negative (4C) is raised to zero before (5C) copies it, so (5C), (7C) and the ratio
            ' all see the clamped value; for example, 1C = 100, 2C = 0 and 3C = -300 give -200,
            ' which becomes 0.
            dr("Fhyo2_3Kingaku4C") = 0D
        End If

        '付表２－３(5C)欄 (4C)欄の金額とする
        dr("Fhyo2_3Kingaku5C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku4C"), False)

        '付表２－３(7C)欄 (5C)欄～(6C)欄の合計額とする
        dr("Fhyo2_3Kingaku7C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku5C"), False) + _
                                 ShzNullReplace.NDec(dr("Fhyo2_3Kingaku6C"), False)
        '上記額が負となる場合は0とする
        If ShzNullReplace.NDec(dr("Fhyo2_3Kingaku7C"), False) < 0 Then
            ' (7C) is the divisor of the ratio below, so clamping it here also keeps the ratio
            ' from turning negative through a negative denominator.
            dr("Fhyo2_3Kingaku7C") = 0D
        End If

        'ヘッダの課税売上割合が手入力でない場合
        If Not ShzNullReplace.NBool(dr("KazeiUriageRateKbn")) Then
            '付表２－３(7C)欄＝０の場合
            If ShzNullReplace.NDec(dr("Fhyo2_3Kingaku7C"), False) = 0 Then
                ' This branch is reached only when the ratio is not entered by hand and (7C) is
                ' zero, so the division is avoided. (4C) can still be non-zero here, because (6C)
                ' may cancel it: 4C = 500 and 6C = -500 give a ratio of 100. For comparison, the
                ' division branch with 4C = 950 and 7C = 1000 yields 95.
                If ShzNullReplace.NDec(dr("Fhyo2_3Kingaku4C"), False) = 0 Then
                    dr("KazeiUriageRate") = 0D
                Else
                    dr("KazeiUriageRate") = 100D
                End If
            Else
                '付表２－3(4C)÷(7C) ×100（小数点以下3位未満四捨五入）
                dr("KazeiUriageRate") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku4C"), False) / ShzNullReplace.NDec(dr("Fhyo2_3Kingaku7C"), False) * 100
                '小数点以下第3位未満四捨五入
                dr("KazeiUriageRate") = RoundFrom0To100(ShzNullReplace.NDec(dr("KazeiUriageRate"), False))
            End If
        End If

        '付表２－３(9C)欄 (9A)欄から(9B)欄の合計額とする
        dr("Fhyo2_3Kingaku9C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku9A"), False) + _
                                 ShzNullReplace.NDec(dr("Fhyo2_3Kingaku9B"), False)

        '付表２－３(10A)欄 項目金額が更正の場合、合計額の100／108に6.24／100を乗じる（小数点以下3位未満端数切り捨て）
        If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku10AKbn")) Then dr("Fhyo2_3Kingaku10A") = RoundDown((ShzNullReplace.NDec(dr("Fhyo2_3Kingaku9A"), False) * (624 / 100.0D)) / 108.0D, 0)

        '付表２－３(10B)欄 項目金額が更正の場合、合計額の100／110に7.8／100を乗じる（小数点以下3位未満端数切り捨て）
        If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku10BKbn")) Then dr("Fhyo2_3Kingaku10B") = RoundDown((ShzNullReplace.NDec(dr("Fhyo2_3Kingaku9B"), False) * (78 / 10.0D)) / 110.0D, 0)

        '付表２－３(10C)欄 (10A)欄及び(10B)欄の合計額とする
        dr("Fhyo2_3Kingaku10C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku10A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku10B"), False)

        '付表２－３(11C)欄 (11A)欄から(11B)欄の合計額とする
        dr("Fhyo2_3Kingaku11C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku11A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku11B"), False)

        '付表２－３(12A)欄 項目金額が更正の場合、合計額の100／108に6.24／100を乗じる（小数点以下3位未満端数切り捨て）
        '                  更にそれに8／10を乗じる（小数点以下3位未満端数切り捨て）
        If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku12AKbn")) Then dr("Fhyo2_3Kingaku12A") = RoundDown((RoundDown((ShzNullReplace.NDec(dr("Fhyo2_3Kingaku11A"), False) * (624 / 100.0D)) / 108.0D, 0) * (8 / 10.0D)), 0)

        '付表２－３(12B)欄 項目金額が更正の場合、合計額の100／110に7.8／100を乗じる(小数点以下3位未満端数切り捨て)
        '                   更にそれに8／10を乗じる(小数点以下3位未満端数切り捨て)
        If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku12BKbn")) Then dr("Fhyo2_3Kingaku12B") = RoundDown((RoundDown((ShzNullReplace.NDec(dr("Fhyo2_3Kingaku11B"), False) * (78 / 10.0D)) / 110.0D, 0)) * (8 / 10.0D), 0)

        '付表２－３(12C)欄  (12A)欄及び(12B)欄の合計額
        dr("Fhyo2_3Kingaku12C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku12A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku12B"), False)

        '付表２－３(13C)欄 (13B)欄と同額とする
        dr("Fhyo2_3Kingaku13C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku13B"), False)

        '付表２－３(14B)欄　項目金額が更正の場合、合計額に7.8／100を乗じる（小数点以下3位未満端数切り捨て）
        If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku14BKbn")) Then dr("Fhyo2_3Kingaku14B") = RoundDown((ShzNullReplace.NDec(dr("Fhyo2_3Kingaku13B"), False) * (78 / 10.0D)) / 100.0D, 0)

        '付表２－３(14C)欄  (14B)欄と同額とする
        dr("Fhyo2_3Kingaku14C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku14B"), False)

        '付表２－３(15C)欄  (15A)欄及び(15B)欄の合計額
        dr("Fhyo2_3Kingaku15C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku15A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku15B"), False)

        '付表２－３(16C)欄  (16A)欄及び(16B)欄の合計額
        dr("Fhyo2_3Kingaku16C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku16A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku16B"), False)

        '付表２－３(17A)欄 (10A)欄、(12A)欄、(15A)欄及び(16A)欄の合計額とする
        dr("Fhyo2_3Kingaku17A") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku10A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku12A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku15A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku16A"), False)

        '付表２－３(17B)欄 (10B)欄、(12B)欄、(14B)欄、(15B)欄及び(16B)欄の合計額とする
        dr("Fhyo2_3Kingaku17B") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku10B"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku12B"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku14B"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku15B"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku16B"), False)

        '付表２－３(17C)欄 (17A)欄と(17B)欄の合計額とする
        dr("Fhyo2_3Kingaku17C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku17A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku17B"), False)

        ' By this point (17A) through (17C) hold the tax for each rate. For example, 9A = 108,000
        ' gives 10A = 108,000 × 6.24 / 108 = 6,240, and 11A = 108,000 gives 12A = 6,240 × 8 / 10 =
        ' 4,992. The return row read next supplies the return type and periods for the threshold
        ' check.
        Dim drShinkokusho As System.Data.DataRow = ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)

        '5億円以下かを判定
        Dim dac As New ShzDacCommon()
        ' userContext is used only in this call. The check receives the return type, the interim
        ' and taxable periods, (1C), (2C) and the exempt sales, and together with the ratio its
        ' result chooses the proration mode.
        Dim is5OkuOver As Boolean = dac.Check5OkuOver(userContext, _
                                                      ShzNullReplace.NStr(drShinkokusho("ShinkokushoKbn"), False), _
                                                      drShinkokusho("FromChukanShinkokuKikan"), _
                                                      drShinkokusho("ToChukanShinkokuKikan"), _
                                                      drShinkokusho("FromKazeiKikan"), _
                                                      drShinkokusho("ToKazeiKikan"), _
                                                      ShzNullReplace.NDec(dr("Fhyo2_3Kingaku1C"), False), _
                                                      ShzNullReplace.NDec(dr("Fhyo2_3Kingaku2C"), False), _
                                                      ShzNullReplace.NDec(dr("Fhyo2_3MenzeiUriage"), False))
        ' The ratio read here is either the hand-entered value or the value computed above. It has
        ' not yet been truncated to two decimals; that happens near the end, after the mode
        ' choice.
        Dim uriageRate As Decimal = ShzNullReplace.NDec(dr("KazeiUriageRate"), False)
        ' Holds "0", "1" or "2". Every path below assigns exactly one of these, so both Select
        ' Case blocks always run one branch.
        Dim anbunMode As String

        '5億円以下 かつ 課税売上割合が 95% 以上の場合
        If Not is5OkuOver AndAlso uriageRate >= 95 Then
            ' Mode "0" gives full deduction: (18) copies (17) per rate. A ratio of exactly 95
            ' qualifies, while 94.999 does not.
            anbunMode = "0"
        Else
            '課税売上割合に準ずる割合による按分配分法を使用している場合
            If Not ShzNullReplace.NBool(drKomonsaki("ShirekojoAnbunKbn")) Then
                ' A false ShirekojoAnbunKbn selects mode "2", in which (22) is (17) scaled by the
                ' ratio.
                anbunMode = "2"
            Else
                ' Mode "1" computes (21) from the stored (19) and (20) values, which this method
                ' never fills in.
                anbunMode = "1"
                '準ずる割合の設定がある場合
                If ShzNullReplace.NDec(drKomonsaki("JunzuruWariai"), False) <> 0 Then
                    ' A non-zero JunzuruWariai replaces the ratio only in this local variable, and
                    ' only for mode "1"; the KazeiUriageRate column keeps its own value.
                    uriageRate = ShzNullReplace.NDec(drKomonsaki("JunzuruWariai"), False)
                End If
            End If
        End If

        ' The result columns of every mode are cleared first, so after the Select only the chosen
        ' mode's columns can be non-zero and the (18C) through (22C) totals reflect just that
        ' mode.
        dr("Fhyo2_3Kingaku18A") = 0D
        dr("Fhyo2_3Kingaku18B") = 0D

        ' (19) and (20) are the inputs to mode "1", so they are cleared only when another mode
        ' runs.
        If anbunMode <> "1" Then
            dr("Fhyo2_3Kingaku19A") = 0D
            dr("Fhyo2_3Kingaku19B") = 0D
            dr("Fhyo2_3Kingaku20A") = 0D
            dr("Fhyo2_3Kingaku20B") = 0D
        End If

        ' Columns (21) and (22) are always recomputed by their own mode, so they are reset here in
        ' every case.
        dr("Fhyo2_3Kingaku21A") = 0D
        dr("Fhyo2_3Kingaku21B") = 0D
        dr("Fhyo2_3Kingaku22A") = 0D
        dr("Fhyo2_3Kingaku22B") = 0D

        ' Only one of (18), (21) or (22) receives amounts, according to the mode.
        Select Case anbunMode
            Case "0"
                '付表２－３(18A)欄  (17A)欄と同額とする
                dr("Fhyo2_3Kingaku18A") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku17A"), False)
                '付表２－３(18B)欄  (17B)欄と同額とする
                dr("Fhyo2_3Kingaku18B") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku17B"), False)
            ' Example: 19A = 1,000, 20A = 5,000 and a ratio of 80 give 1,000 + 5,000 × 80 / 100 =
            ' 5,000.
            Case "1"
                '付表２－３(21A)欄  (19A)欄+(20A)欄×(7)による計算額とする(小数点以下3位未満端数切り捨て)
                dr("Fhyo2_3Kingaku21A") = RoundDown(ShzNullReplace.NDec(dr("Fhyo2_3Kingaku19A"), False) + _
                                                    (ShzNullReplace.NDec(dr("Fhyo2_3Kingaku20A"), False) * uriageRate / 100.0D), 0)
                '付表２－３(21B)欄  (19B)欄+(20B)欄×(7)による計算額とする(小数点以下3位未満端数切り捨て)
                dr("Fhyo2_3Kingaku21B") = RoundDown(ShzNullReplace.NDec(dr("Fhyo2_3Kingaku19B"), False) + _
                                                    (ShzNullReplace.NDec(dr("Fhyo2_3Kingaku20B"), False) * uriageRate / 100.0D), 0)
            ' Example: 17A = 6,240 and a ratio of 80 give 6,240 × 80 / 100 = 4,992.
            Case "2"
                'ヘッダの課税売上割合に準ずる割合にチェックがついている場合
                '付表２－３(22A)欄  (17A)欄×(7)による計算額とする(小数点以下3位未満端数切り捨て)
                dr("Fhyo2_3Kingaku22A") = RoundDown(ShzNullReplace.NDec(dr("Fhyo2_3Kingaku17A"), False) * uriageRate / 100.0D, 0)
                '付表２－３(22B)欄  (17B)欄×(7)による計算額とする(小数点以下3位未満端数切り捨て)
                dr("Fhyo2_3Kingaku22B") = RoundDown(ShzNullReplace.NDec(dr("Fhyo2_3Kingaku17B"), False) * uriageRate / 100.0D, 0)
        End Select

        '付表２－３(18C)欄  (18A)欄及び(18B)欄の合計額
        dr("Fhyo2_3Kingaku18C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku18A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku18B"), False)

        '付表２－３(19C)欄  (19A)欄及び(19B)欄の合計額
        dr("Fhyo2_3Kingaku19C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku19A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku19B"), False)

        '付表２－３(20C)欄  (20A)欄及び(20B)欄の合計額
        dr("Fhyo2_3Kingaku20C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku20A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku20B"), False)

        '付表２－３(21C)欄  (21A)欄と(21B)欄の合計額とする
        dr("Fhyo2_3Kingaku21C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku21A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku21B"), False)

        '付表２－３(22C)欄  (22A)欄と(22B)欄の合計額とする
        dr("Fhyo2_3Kingaku22C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku22A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku22B"), False)

        '付表２－３(23C)欄  (23A)欄及び(23B)欄の合計額
        dr("Fhyo2_3Kingaku23C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku23A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku23B"), False)

        '付表２－３(24C)欄  (24A)欄及び(24B)欄の合計額
        dr("Fhyo2_3Kingaku24C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku24A"), False) + _
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku24B"), False)

        ' These locals take the deductible amount from whichever of (18), (21) or (22) the chosen
        ' mode filled in, and they become the first term of (26A) and (26B) below.
        Dim fhyo2_3Kingaku18A As Decimal = 0    '付表２－３(18A)欄
        Dim fhyo2_3Kingaku18B As Decimal = 0    '付表２－３(18B)欄
        Select Case anbunMode
            Case "0"
                fhyo2_3Kingaku18A = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku18A"), False)
                fhyo2_3Kingaku18B = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku18B"), False)
            ' Mode "1" contributes (21) in place of (18).
            Case "1"
                fhyo2_3Kingaku18A = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku21A"), False)
                fhyo2_3Kingaku18B = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku21B"), False)
            ' Mode "2" contributes (22) in place of (18).
            Case "2"
                fhyo2_3Kingaku18A = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku22A"), False)
                fhyo2_3Kingaku18B = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku22B"), False)
        End Select

        '付表２－３(27A)欄 項目金額が更正の場合、計算しない
        '付表２－３(26A)欄 項目金額が更正の場合、計算しない
        '                  【⑱(A)＋㉓(A)＋㉔(A)＋㉕(A)による計算額が負となった場合はその額（符号を反転した額）を㉗(A)欄に記載】
        If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku27AKbn")) Then dr("Fhyo2_3Kingaku27A") = 0D
        ' (27A) is zeroed first unless it was set by hand. When (26A) is not set by hand, it is
        ' the mode result plus (23A), (24A) and (25A). A negative sum moves to (27A) with its sign
        ' flipped: 1,000 + 0 - 3,000 + 0 = -2,000 gives 27A = 2,000 and 26A = 0.
        If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku26AKbn")) Then
            '@26A
            dr("Fhyo2_3Kingaku26A") = fhyo2_3Kingaku18A + _
                                      ShzNullReplace.NDec(dr("Fhyo2_3Kingaku23A"), False) + _
                                      ShzNullReplace.NDec(dr("Fhyo2_3Kingaku24A"), False) + _
                                      ShzNullReplace.NDec(dr("Fhyo2_3Kingaku25A"), False)

            ' The sign transfer is done only when (27A) was not set by hand, so a hand-set (27A)
            ' is never overwritten.
            If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku27AKbn")) Then
                If ShzNullReplace.NDec(dr("Fhyo2_3Kingaku26A"), False) < 0 Then
                    dr("Fhyo2_3Kingaku27A") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku26A"), False) * -1
                    dr("Fhyo2_3Kingaku26A") = 0D
                End If
            Else
                ' When (27A) was set by hand, (26A) is forced to zero whatever the sum was.
                dr("Fhyo2_3Kingaku26A") = 0D
            End If
        End If

        '付表２－３(27B)欄 項目金額が更正の場合、計算しない
        '付表２－３(26B)欄 項目金額が更正の場合、計算しない
        '                  【⑱(B)＋㉓(B)＋㉔(B)＋㉕(B)による計算額が負となった場合はその額（符号を反転した額）を㉗(B)欄に記載】
        If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku27BKbn")) Then dr("Fhyo2_3Kingaku27B") = 0D
        ' Same rules as (26A) and (27A), applied to the B columns.
        If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku26BKbn")) Then
            '@26B
            dr("Fhyo2_3Kingaku26B") = fhyo2_3Kingaku18B + _
                                      ShzNullReplace.NDec(dr("Fhyo2_3Kingaku23B"), False) + _
                                      ShzNullReplace.NDec(dr("Fhyo2_3Kingaku24B"), False) + _
                                      ShzNullReplace.NDec(dr("Fhyo2_3Kingaku25B"), False)
            ' The sign transfer is done only when (27B) was not set by hand.
            If Not ShzNullReplace.NBool(dr("Fhyo2_3Kingaku27BKbn")) Then
                If ShzNullReplace.NDec(dr("Fhyo2_3Kingaku26B"), False) < 0 Then
                    ' Example: a (26B) sum of -2,000 becomes 27B = 2,000, and 26B becomes 0.
                    dr("Fhyo2_3Kingaku27B") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku26B"), False) * -1
                    dr("Fhyo2_3Kingaku26B") = 0D
                End If
            Else
                ' When (27B) was set by hand, (26B) is forced to zero whatever the sum was.
                dr("Fhyo2_3Kingaku26B") = 0D
            End If
        End If

        '付表２－３(25C)欄  (25A)欄及び(25B)欄の合計額
        dr("Fhyo2_3Kingaku25C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku25A"), False) +
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku25B"), False)

        '付表２－３(26C)欄  (26A)欄及び(26B)欄の合計額
        dr("Fhyo2_3Kingaku26C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku26A"), False) +
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku26B"), False)

        '付表２－３(27C)欄  (27A)欄及び(27B)欄の合計額
        dr("Fhyo2_3Kingaku27C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku27A"), False) +
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku27B"), False)

        '付表２－３(28C)欄  (28A)欄及び(28B)欄の合計額
        dr("Fhyo2_3Kingaku28C") = ShzNullReplace.NDec(dr("Fhyo2_3Kingaku28A"), False) +
                                  ShzNullReplace.NDec(dr("Fhyo2_3Kingaku28B"), False)

        '付表２-３(7)欄は、小数点以下第3位未満は切り捨てる
        dr("KazeiUriageRate") = RoundDown(ShzNullReplace.NDec(dr("KazeiUriageRate"), False), 2)

        ' The two-decimal truncation of the ratio just above comes after the mode choice and the
        ' prorations, which used the untruncated value. Only the local reference is cleared here;
        ' the row remains in its table and is reached below through the DataSet.
        dr = Nothing

        '限度額チェック
        ds = DatasetLimitCheck(ds, "T_ShzVR051Fhyo2_3Ippan", 99999999999999D, -99999999999999D)
        ' The table-wide check with a bound of 14 nines runs first, and then the ratio alone is
        ' checked again against ±999.99.
        ds.Tables("T_ShzVR051Fhyo2_3Ippan").Rows(0)("KazeiUriageRate") = LimitCheck(ds.Tables("T_ShzVR051Fhyo2_3Ippan").Rows(0)("KazeiUriageRate"), 999.99D, -999.99D)

        ' The result is the DataSet returned by DatasetLimitCheck, while the early exit at the top
        ' returns the input as it was.
        Return ds

    End Function

    ' ADD 2024/10/16 標準税率計算対応 --- END

#End Region

End Class
