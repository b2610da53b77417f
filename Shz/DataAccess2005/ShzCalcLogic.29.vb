' Recomputes the derived amounts of the first T_ShzV272Fhyo2_2Ippan row in place and returns the
' same DataSet, reading flags and source figures from the first rows of M_CmmKomonsakiInfo,
' T_ShzBase, T_ShzV272ShinkokushoIppan and, when present, the two 8per tables. The steps run in a
' fixed order: sales and purchase columns, the ratio KazeiUriageRate, tax on purchases, a
' three-way branch that picks row 15, 18 or 19 as the working amount, then rows 22/23 split by
' sign. When a column's matching ...Kbn flag is true, its stored value is normally kept rather
' than recomputed. The ratio is truncated to two decimals only after all amounts have used it, and
' the row then goes through limit checks.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Xml.XPath
Imports Jalnorex.Ixvorio.Framework.Data.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.StringLib
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "全帳票集計計算"
    '**
    '全帳票集計計算
    '**
#Region "消費税申告書(一般・簡易) ... ShzV272Fuhyo22"

    ''' <summary>
    ''' 消費税申告書(一般・簡易) ... ShzV272Fuhyo22
    ''' </summary>
    Public Function ShzV272Fuhyo22(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' 初期処理
        If Not ds.Tables.Contains("T_ShzV272Fhyo2_2Ippan") Then
            ' Without the form table there is nothing to compute, so the DataSet goes back
            ' unchanged. Only this table's presence is checked; the other tables read below are
            ' expected to exist with at least one row.
            Return ds
        End If
        Dim dr_Fhyo2_2 As DataRow = ds.Tables("T_ShzV272Fhyo2_2Ippan").Rows(0)
        Dim dr_M_CmmKomonsakiInfo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)
        Dim dr_ShzBase As DataRow = ds.Tables("T_ShzBase").Rows(0)
        With dr_Fhyo2_2
            '課税売上額、課税仕入額データセット
            If NBool(dr_ShzBase("TokuKazeiShiireKbn")) = True Then
                ' With TokuKazeiShiireKbn on, 11C is derived from 10C unless 11CKbn marks it as
                ' entered, for example 1,000,000 * 6.3 / 100 = 63,000. Column D simply mirrors C
                ' for rows 10 and 11.
                If NBool(.Item("Fhyo2_2Kingaku11CKbn")) = False Then .Item("Fhyo2_2Kingaku11C") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku10C")) * 6.3D / 100, 0)
                .Item("Fhyo2_2Kingaku10D") = NDec(.Item("Fhyo2_2Kingaku10C"))
                .Item("Fhyo2_2Kingaku11D") = NDec(.Item("Fhyo2_2Kingaku11C"))
            Else
                ' When the flag is off, rows 10 and 11 are cleared, including the 11C override
                ' flag. This keeps stale values out of the 14C total further down.
                .Item("Fhyo2_2Kingaku10C") = 0D
                .Item("Fhyo2_2Kingaku10D") = 0D
                .Item("Fhyo2_2Kingaku11C") = 0D
                .Item("Fhyo2_2Kingaku11CKbn") = False
                .Item("Fhyo2_2Kingaku11D") = 0D
            End If

            ' The B and C columns of rows 1 and 8 are refilled from the 8per sales and purchase
            ' tables only when HojinKojinKbn is true and both tables are present. Otherwise the
            ' stored values stay.
            If NBool(dr_M_CmmKomonsakiInfo("HojinKojinKbn")) = True Then
                If ds.Tables.Contains("T_Shz8perKazeiUriage") AndAlso ds.Tables.Contains("T_Shz8perKazeiShiire") Then
                    Dim dr_8Kazei As DataRow = ds.Tables("T_Shz8perKazeiUriage").Rows(0)
                    Dim dr_8Kari As DataRow = ds.Tables("T_Shz8perKazeiShiire").Rows(0)
                    If NBool(.Item("Fhyo2_2Kingaku1BKbn")) = False Then .Item("Fhyo2_2Kingaku1B") = NDec(dr_8Kazei("KazeiUriageKingaku14"))
                    If NBool(.Item("Fhyo2_2Kingaku1CKbn")) = False Then .Item("Fhyo2_2Kingaku1C") = NDec(dr_8Kazei("KazeiUriageKingaku15"))
                    If NBool(.Item("Fhyo2_2Kingaku8BKbn")) = False Then .Item("Fhyo2_2Kingaku8B") = NDec(dr_8Kari("KazeiShiireKingaku13B")) + NDec(dr_8Kari("KazeiShiireKaribarai14"))
                    If NBool(.Item("Fhyo2_2Kingaku8CKbn")) = False Then .Item("Fhyo2_2Kingaku8C") = NDec(dr_8Kari("KazeiShiireKingaku13C")) + NDec(dr_8Kari("KazeiShiireKaribarai15"))
                End If
            End If
            ' Row 4 is the sum of rows 1 to 3 and is floored at zero. Row 7 adds row 6 to row 4
            ' (through row 5) and is also floored at zero. Both must be final before the ratio is
            ' computed.
            .Item("Fhyo2_2Kingaku1D") = NDec(.Item("Fhyo2_2Kingaku1A")) + NDec(.Item("Fhyo2_2Kingaku1B")) + NDec(.Item("Fhyo2_2Kingaku1C"))
            .Item("Fhyo2_2Kingaku4D") = NDec(.Item("Fhyo2_2Kingaku1D")) + NDec(.Item("Fhyo2_2Kingaku2D")) + NDec(.Item("Fhyo2_2Kingaku3D"))
            If NDec(.Item("Fhyo2_2Kingaku4D")) < 0 Then .Item("Fhyo2_2Kingaku4D") = 0D
            .Item("Fhyo2_2Kingaku5D") = NDec(.Item("Fhyo2_2Kingaku4D"))
            .Item("Fhyo2_2Kingaku7D") = NDec(.Item("Fhyo2_2Kingaku5D")) + NDec(.Item("Fhyo2_2Kingaku6D"))
            If NDec(.Item("Fhyo2_2Kingaku7D")) < 0 Then .Item("Fhyo2_2Kingaku7D") = 0D

            ' KazeiUriageRate is recomputed only when KazeiUriageRateKbn is false; otherwise the
            ' stored ratio is used.
            If Not NBool(.Item("KazeiUriageRateKbn")) Then
                ' A zero denominator is handled first. 4D = 0 gives 0, and any other 4D gives 100.
                ' 7D can be 0 while 4D is positive if 6D is negative.
                If NDec(.Item("Fhyo2_2Kingaku7D")) = 0 Then
                    If NDec(.Item("Fhyo2_2Kingaku4D")) = 0 Then
                        .Item("KazeiUriageRate") = 0D
                    Else
                        .Item("KazeiUriageRate") = 100D
                    End If
                Else
                    ' For example, 4D = 950,000 and 7D = 1,000,000 gives 95. The result is clamped
                    ' to the range 0 to 100 and kept at full precision until the end.
                    .Item("KazeiUriageRate") = NDec(.Item("Fhyo2_2Kingaku4D")) / NDec(.Item("Fhyo2_2Kingaku7D")) * 100
                    If NDec(.Item("KazeiUriageRate")) < 0 Then
                        .Item("KazeiUriageRate") = 0D
                    ElseIf NDec(.Item("KazeiUriageRate")) > 100 Then
                        .Item("KazeiUriageRate") = 100D
                    End If
                End If
            End If

            .Item("Fhyo2_2Kingaku8D") = NDec(.Item("Fhyo2_2Kingaku8A")) + NDec(.Item("Fhyo2_2Kingaku8B")) + NDec(.Item("Fhyo2_2Kingaku8C"))
            ' Each 9 column is a fixed fraction of its 8 column. For example, 103,000 * 3 / 103 =
            ' 3,000; 105,000 * 4 / 105 = 4,000; and 108,000 * 6.3 / 108 = 6,300. Each can be
            ' overridden by its Kbn flag.
            If NBool(.Item("Fhyo2_2Kingaku9AKbn")) = False Then .Item("Fhyo2_2Kingaku9A") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku8A")) * 3 / 103, 0)
            If NBool(.Item("Fhyo2_2Kingaku9BKbn")) = False Then .Item("Fhyo2_2Kingaku9B") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku8B")) * 4 / 105, 0)
            If NBool(.Item("Fhyo2_2Kingaku9CKbn")) = False Then .Item("Fhyo2_2Kingaku9C") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku8C")) * 6.3D / 108, 0)
            .Item("Fhyo2_2Kingaku9D") = NDec(.Item("Fhyo2_2Kingaku9A")) + NDec(.Item("Fhyo2_2Kingaku9B")) + NDec(.Item("Fhyo2_2Kingaku9C"))
            .Item("Fhyo2_2Kingaku12D") = NDec(.Item("Fhyo2_2Kingaku12A")) + NDec(.Item("Fhyo2_2Kingaku12B")) + NDec(.Item("Fhyo2_2Kingaku12C"))
            .Item("Fhyo2_2Kingaku13D") = NDec(.Item("Fhyo2_2Kingaku13A")) + NDec(.Item("Fhyo2_2Kingaku13B")) + NDec(.Item("Fhyo2_2Kingaku13C"))
            .Item("Fhyo2_2Kingaku14A") = NDec(.Item("Fhyo2_2Kingaku9A")) + NDec(.Item("Fhyo2_2Kingaku12A")) + NDec(.Item("Fhyo2_2Kingaku13A"))
            .Item("Fhyo2_2Kingaku14B") = NDec(.Item("Fhyo2_2Kingaku9B")) + NDec(.Item("Fhyo2_2Kingaku12B")) + NDec(.Item("Fhyo2_2Kingaku13B"))
            ' Only the C total adds row 11, so the 10/11 figures from the TokuKazeiShiireKbn
            ' branch affect column C and nothing else.
            .Item("Fhyo2_2Kingaku14C") = NDec(.Item("Fhyo2_2Kingaku9C")) + NDec(.Item("Fhyo2_2Kingaku11C")) + NDec(.Item("Fhyo2_2Kingaku12C")) + NDec(.Item("Fhyo2_2Kingaku13C"))
            .Item("Fhyo2_2Kingaku14D") = NDec(.Item("Fhyo2_2Kingaku14A")) + NDec(.Item("Fhyo2_2Kingaku14B")) + NDec(.Item("Fhyo2_2Kingaku14C"))

            '附表2_2に関するデータセット
            Dim mShzDac As New ShzDacCommon
            ' 消費税申告書（一般用）の該当年度の適用届出書 データロウオブジェクト取得
            Dim dr_Fhyo2_2_Ippan_Tekiyou As DataRow = Nothing
            Dim flgIppan5oku As Boolean = False
            ' Check5OkuOver is given the already computed 1D and 2D together with the period dates
            ' from the first ShinkokushoIppan row. Rows 1 and 2 must therefore be settled before
            ' this call.
            dr_Fhyo2_2_Ippan_Tekiyou = ds.Tables("T_ShzV272ShinkokushoIppan").Rows(0)
            ' 5億円超計算フラグ
            flgIppan5oku = mShzDac.Check5OkuOver(userContext, NStr(dr_Fhyo2_2_Ippan_Tekiyou.Item("ShinkokushoKbn")), _
                                                dr_Fhyo2_2_Ippan_Tekiyou.Item("FromChukanShinkokuKikan"), dr_Fhyo2_2_Ippan_Tekiyou.Item("ToChukanShinkokuKikan"), _
                                                dr_Fhyo2_2_Ippan_Tekiyou.Item("FromKazeiKikan"), dr_Fhyo2_2_Ippan_Tekiyou.Item("ToKazeiKikan"), _
                                                NDec(.Item("Fhyo2_2Kingaku1D")), NDec(.Item("Fhyo2_2Kingaku2D")), 0)
            ' 「計算」部分の分岐0=2, 1=12, 2=22  初期値 0:変動なし
            Dim fBunki As Integer = 0
            ' 課税売上割合
            Dim sngKazeiUriageRate As Decimal = NDec(.Item("KazeiUriageRate"))
            ' fBunki 0 (not over the limit and ratio at least 95) copies row 14 into row 15.
            ' Otherwise ShirekojoAnbunKbn selects 1 (row 18), and its absence selects 2 (row 19).
            If flgIppan5oku = False AndAlso NDec(.Item("KazeiUriageRate")) >= 95 Then    ' 課税売上割合が95%以上かつ、５億円以下
                ' 経過措置のみの場合（課税売上割合が95%以上かつ、５億円以下）
                fBunki = 0
            Else
                'まず特例(ただし書き）か判定する
                If NBool(dr_M_CmmKomonsakiInfo("ShirekojoAnbunKbn")) Then
                    '「計算」部分の分岐=12
                    fBunki = 1
                    '按分計算で０が返っていた場合
                    If NDec(dr_M_CmmKomonsakiInfo.Item("JunzuruWariai")) <> 0 Then
                        ' In branch 1 a nonzero JunzuruWariai replaces the computed ratio as the
                        ' percentage used for row 18. The stored KazeiUriageRate is not changed.
                        sngKazeiUriageRate = NDec(dr_M_CmmKomonsakiInfo.Item("JunzuruWariai"))
                    End If
                Else
                    '「計算」部分の分岐= 22
                    fBunki = 2
                End If
            End If

            ' Rows 15, 18 and 19 are cleared for all branches, so only the chosen branch leaves
            ' values in them.
            .Item("Fhyo2_2Kingaku15A") = 0D
            .Item("Fhyo2_2Kingaku15B") = 0D
            .Item("Fhyo2_2Kingaku15C") = 0D
            .Item("Fhyo2_2Kingaku18A") = 0D
            .Item("Fhyo2_2Kingaku18B") = 0D
            .Item("Fhyo2_2Kingaku18C") = 0D
            .Item("Fhyo2_2Kingaku19A") = 0D
            .Item("Fhyo2_2Kingaku19B") = 0D
            .Item("Fhyo2_2Kingaku19C") = 0D
            ' Rows 16 and 17 are the inputs to branch 1, so they are kept there and cleared
            ' otherwise. This has to happen before the D totals below sum them.
            If fBunki <> 1 Then
                .Item("Fhyo2_2Kingaku16A") = 0D
                .Item("Fhyo2_2Kingaku16B") = 0D
                .Item("Fhyo2_2Kingaku16C") = 0D
                .Item("Fhyo2_2Kingaku17A") = 0D
                .Item("Fhyo2_2Kingaku17B") = 0D
                .Item("Fhyo2_2Kingaku17C") = 0D
            End If
            If fBunki = 0 Then
                .Item("Fhyo2_2Kingaku15A") = NDec(.Item("Fhyo2_2Kingaku14A"))
                .Item("Fhyo2_2Kingaku15B") = NDec(.Item("Fhyo2_2Kingaku14B"))
                .Item("Fhyo2_2Kingaku15C") = NDec(.Item("Fhyo2_2Kingaku14C"))
            ElseIf fBunki = 1 Then
                ' Row 18 adds the full row 16 to the ratio share of row 17. For example, 16A =
                ' 10,000, 17A = 50,000 and ratio 80 give 10,000 + 40,000 = 50,000.
                .Item("Fhyo2_2Kingaku18A") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku16A")) + (NDec(.Item("Fhyo2_2Kingaku17A")) * sngKazeiUriageRate / 100), _
                                                                                           0)
                .Item("Fhyo2_2Kingaku18B") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku16B")) + (NDec(.Item("Fhyo2_2Kingaku17B")) * sngKazeiUriageRate / 100), _
                                                                                           0)
                .Item("Fhyo2_2Kingaku18C") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku16C")) + (NDec(.Item("Fhyo2_2Kingaku17C")) * sngKazeiUriageRate / 100), _
                                                                                           0)
            Else
                ' Row 19 takes the ratio share of all of row 14. For example, 14A = 200,000 at
                ' ratio 90 gives 180,000.
                .Item("Fhyo2_2Kingaku19A") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku14A")) * sngKazeiUriageRate / 100, _
                                                                                           0)
                .Item("Fhyo2_2Kingaku19B") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku14B")) * sngKazeiUriageRate / 100, _
                                                                                           0)
                .Item("Fhyo2_2Kingaku19C") = Math.RoundDown(NDec(.Item("Fhyo2_2Kingaku14C")) * sngKazeiUriageRate / 100, _
                                                                                           0)
            End If
            .Item("Fhyo2_2Kingaku15D") = NDec(.Item("Fhyo2_2Kingaku15A")) + NDec(.Item("Fhyo2_2Kingaku15B")) + NDec(.Item("Fhyo2_2Kingaku15C"))
            .Item("Fhyo2_2Kingaku16D") = NDec(.Item("Fhyo2_2Kingaku16A")) + NDec(.Item("Fhyo2_2Kingaku16B")) + NDec(.Item("Fhyo2_2Kingaku16C"))
            .Item("Fhyo2_2Kingaku17D") = NDec(.Item("Fhyo2_2Kingaku17A")) + NDec(.Item("Fhyo2_2Kingaku17B")) + NDec(.Item("Fhyo2_2Kingaku17C"))
            .Item("Fhyo2_2Kingaku18D") = NDec(.Item("Fhyo2_2Kingaku18A")) + NDec(.Item("Fhyo2_2Kingaku18B")) + NDec(.Item("Fhyo2_2Kingaku18C"))
            .Item("Fhyo2_2Kingaku19D") = NDec(.Item("Fhyo2_2Kingaku19A")) + NDec(.Item("Fhyo2_2Kingaku19B")) + NDec(.Item("Fhyo2_2Kingaku19C"))
            .Item("Fhyo2_2Kingaku20D") = NDec(.Item("Fhyo2_2Kingaku20A")) + NDec(.Item("Fhyo2_2Kingaku20B")) + NDec(.Item("Fhyo2_2Kingaku20C"))
            .Item("Fhyo2_2Kingaku21D") = NDec(.Item("Fhyo2_2Kingaku21A")) + NDec(.Item("Fhyo2_2Kingaku21B")) + NDec(.Item("Fhyo2_2Kingaku21C"))

            ' dwk15A to dwk15C carry whichever of rows 15, 18 or 19 the branch filled into the
            ' row-22 calculation, so that step does not need to know fBunki.
            Dim dwk15A As Decimal = 0, dwk15B As Decimal = 0, dwk15C As Decimal = 0

            If fBunki = 0 Then
                dwk15A = NDec(.Item("Fhyo2_2Kingaku15A"))
                dwk15B = NDec(.Item("Fhyo2_2Kingaku15B"))
                dwk15C = NDec(.Item("Fhyo2_2Kingaku15C"))
            ElseIf fBunki = 1 Then
                dwk15A = NDec(.Item("Fhyo2_2Kingaku18A"))
                dwk15B = NDec(.Item("Fhyo2_2Kingaku18B"))
                dwk15C = NDec(.Item("Fhyo2_2Kingaku18C"))
            Else
                dwk15A = NDec(.Item("Fhyo2_2Kingaku19A"))
                dwk15B = NDec(.Item("Fhyo2_2Kingaku19B"))
                dwk15C = NDec(.Item("Fhyo2_2Kingaku19C"))
            End If

            '２２の(A)マスに関する金額データセット
            If NBool(.Item("Fhyo2_2Kingaku23AKbn")) = False Then .Item("Fhyo2_2Kingaku23A") = 0D
            ' Row 22 adds rows 20 and 21 to the branch amount. A negative result moves its
            ' magnitude to row 23 and zeroes row 22. For example, 100 + 0 - 300 = -200 becomes 22A
            ' = 0 and 23A = 200. When 23AKbn is set, row 22 is zeroed and the stored 23A is kept.
            If NBool(.Item("Fhyo2_2Kingaku22AKbn")) = False Then
                .Item("Fhyo2_2Kingaku22A") = dwk15A + NDec(.Item("Fhyo2_2Kingaku20A")) + NDec(.Item("Fhyo2_2Kingaku21A"))
                If NBool(.Item("Fhyo2_2Kingaku23AKbn")) = False Then
                    If NDec(.Item("Fhyo2_2Kingaku22A")) < 0 Then
                        .Item("Fhyo2_2Kingaku23A") = NDec(.Item("Fhyo2_2Kingaku22A")) * -1
                        .Item("Fhyo2_2Kingaku22A") = 0D
                    End If
                Else
                    .Item("Fhyo2_2Kingaku22A") = 0D
                End If
            End If
            '２２の(B)マスに関する金額データセット
            If NBool(.Item("Fhyo2_2Kingaku23BKbn")) = False Then .Item("Fhyo2_2Kingaku23B") = 0D
            ' Same sign split as column A, applied to column B with its own Kbn flags.
            If NBool(.Item("Fhyo2_2Kingaku22BKbn")) = False Then
                .Item("Fhyo2_2Kingaku22B") = dwk15B + NDec(.Item("Fhyo2_2Kingaku20B")) + NDec(.Item("Fhyo2_2Kingaku21B"))
                If NBool(.Item("Fhyo2_2Kingaku23BKbn")) = False Then
                    If NDec(.Item("Fhyo2_2Kingaku22B")) < 0 Then
                        .Item("Fhyo2_2Kingaku23B") = NDec(.Item("Fhyo2_2Kingaku22B")) * -1
                        .Item("Fhyo2_2Kingaku22B") = 0D
                    End If
                Else
                    .Item("Fhyo2_2Kingaku22B") = 0D
                End If
            End If
            '２２の(C)マスに関する金額データセット
            If NBool(.Item("Fhyo2_2Kingaku23CKbn")) = False Then .Item("Fhyo2_2Kingaku23C") = 0D
            ' Same sign split as column A, applied to column C with its own Kbn flags.
            If NBool(.Item("Fhyo2_2Kingaku22CKbn")) = False Then
                .Item("Fhyo2_2Kingaku22C") = dwk15C + NDec(.Item("Fhyo2_2Kingaku20C")) + NDec(.Item("Fhyo2_2Kingaku21C"))
                If NBool(.Item("Fhyo2_2Kingaku23CKbn")) = False Then
                    If NDec(.Item("Fhyo2_2Kingaku22C")) < 0 Then
                        .Item("Fhyo2_2Kingaku23C") = NDec(.Item("Fhyo2_2Kingaku22C")) * -1
                        .Item("Fhyo2_2Kingaku22C") = 0D
                    End If
                Else
                    .Item("Fhyo2_2Kingaku22C") = 0D
                End If
            End If

            '２２の(D)マスに関する金額データセット
            .Item("Fhyo2_2Kingaku22D") = NDec(.Item("Fhyo2_2Kingaku22A")) + NDec(.Item("Fhyo2_2Kingaku22B")) + NDec(.Item("Fhyo2_2Kingaku22C"))
            ' Row 24 is only totalled here; its A to C values come from the stored row.
            .Item("Fhyo2_2Kingaku23D") = NDec(.Item("Fhyo2_2Kingaku23A")) + NDec(.Item("Fhyo2_2Kingaku23B")) + NDec(.Item("Fhyo2_2Kingaku23C"))
            .Item("Fhyo2_2Kingaku24D") = NDec(.Item("Fhyo2_2Kingaku24A")) + NDec(.Item("Fhyo2_2Kingaku24B")) + NDec(.Item("Fhyo2_2Kingaku24C"))
            ' 課税売上割合（小数点第2位未満を切り捨てる）
            .Item("KazeiUriageRate") = Math.RoundDown(NDec(.Item("KazeiUriageRate")), 2)
        End With

        ' The table-wide bounds are applied after the With block so that every written column
        ' passes through DatasetLimitCheck.
        ds = DatasetLimitCheck(ds, "T_ShzV272Fhyo2_2Ippan", 99999999999999D, -99999999999999D)

        With ds.Tables("T_ShzV272Fhyo2_2Ippan").Rows(0)
            ' KazeiUriageRate is then passed through LimitCheck with its own narrower bounds of
            ' plus or minus 999.99, after the table-wide check.
            .Item("KazeiUriageRate") = LimitCheck(.Item("KazeiUriageRate"), 999.99D, -999.99D)
        End With

        Return ds
    End Function
#End Region
#End Region 'Region "全帳票集計計算"
End Class
