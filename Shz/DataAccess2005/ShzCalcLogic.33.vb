' Computes one row of a consumption tax calculation sheet for the special case 5 (local) form, in
' place inside the supplied DataSet. It runs only when table T_Shz10PerT05x02x exists and the base
' row's KeigenTokurei5_2Kbn flag is set. It picks a filing row by form type, uses that row's
' taxation period to fill or clear the covered period, and then derives totals, sales ratios and
' tax amounts in numbered order. Each later step reads values written by earlier ones, so the
' order of steps matters.
Option Strict Off
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ShzCalcLogic

    ''' <summary>特例5（地方）(特例5(4)の２）計算処理</summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="ds">帳票情報</param>
    ''' <returns>計算処理済み帳票情報</returns>
    Public Function Shz10PerT05x02x(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Without the target table there is nothing to compute, so the DataSet comes back
        ' untouched.
        If Not ds.Tables.Contains("T_Shz10PerT05x02x") Then Return ds

        'ワークテーブル取込
        Dim rowShzBase As DataRow = ds.Tables("T_ShzBase").Rows(0)

        '経過措置対象法人
        If Not ShzNullReplace.NBool(rowShzBase("KeigenTokurei5_2Kbn")) Then
            ' Return the DataSet without changes when NBool of KeigenTokurei5_2Kbn is false.
            Return ds
        End If

        ' Only row 0 is read and written, so each table involved is expected to hold at least one
        ' row.
        Dim row_Shz10PerT05x02x As DataRow = ds.Tables("T_Shz10PerT05x02x").Rows(0)
        Dim rowShz10PerShinkokushoIppan As DataRow
        ' Equals compares against the String "6", so only that exact string selects the
        ' T_ShzVR051ShinkokushoIppan row.
        If rowShzBase("ShinkokushoYoshikiKbn").Equals("6") Then
            rowShz10PerShinkokushoIppan = ds.Tables("T_ShzVR051ShinkokushoIppan").Rows(0)
        Else
            rowShz10PerShinkokushoIppan = ds.Tables("T_Shz10PerShinkokushoIppan").Rows(0)
        End If

        '経過措置対象期間でない場合(R1.10.01以降)
        Dim kamM As Boolean = False
        ' kamM is set when clamping the period start against 2023/10/01 returns that boundary
        ' date, or when clamping the period end against 2019/09/30 returns that date.
        If (Me.LimitCheck_ToDate(rowShz10PerShinkokushoIppan("FromKazeiKikan"), #2023/10/01#) = #2023/10/01#) OrElse (Me.LimitCheck_FromDate(rowShz10PerShinkokushoIppan("ToKazeiKikan"), #2019/09/30#) = #2019/09/30#) Then
            kamM = True
        End If
        '明細行

        Dim row As DataRow = row_Shz10PerT05x02x
        With row
            '対象期間FROM
            If Not ShzNullReplace.NBool(.Item("FromTaishoKikanKbn")) Then
                ' A true flag keeps the stored date. Otherwise the date is cleared when kamM is
                ' set, or taken from the period start clamped against 2019/10/01.
                .Item("FromTaishoKikan") = IIf(kamM = True, DBNull.Value, Me.LimitCheck_FromDate(rowShz10PerShinkokushoIppan("FromKazeiKikan"), #2019/10/01#))

            End If
            'TO
            If Not ShzNullReplace.NBool(.Item("ToTaishoKikanKbn")) Then
                .Item("ToTaishoKikan") = IIf(kamM = True, DBNull.Value, Me.LimitCheck_ToDate(rowShz10PerShinkokushoIppan("ToKazeiKikan"), #2023/9/30#))
            End If

            '４　課税期間中に税抜対価の額の合計額
            .Item("Kingaku4_1") = ShzNullReplace.NDec(.Item("Kingaku1_1")) + ShzNullReplace.NDec(.Item("Kingaku2_1")) + ShzNullReplace.NDec(.Item("Kingaku3_1"))
            ' Blank cells count as zero through NDec, so a missing amount does not break the sum.
            .Item("Kingaku4_2") = ShzNullReplace.NDec(.Item("Kingaku1_2")) + ShzNullReplace.NDec(.Item("Kingaku2_2")) + ShzNullReplace.NDec(.Item("Kingaku3_2"))

            '６　課税売上割合

            If Not ShzNullReplace.NBool(.Item("KazeiUriageRate6_1Kbn")) Then
                ' The zero-or-negative base branch avoids dividing by zero. With a base of 0, a
                ' positive Kingaku5_1 gives 100 and anything else gives 0.
                If ShzNullReplace.NDec(.Item("Kingaku4_1")) <= 0 Then
                    If ShzNullReplace.NDec(.Item("Kingaku5_1")) <= 0 Then
                        .Item("KazeiUriageRate6_1") = 0D
                    Else
                        .Item("KazeiUriageRate6_1") = 100D
                    End If
                Else
                    If ShzNullReplace.NDec(.Item("Kingaku5_1")) < 0 Then
                        .Item("KazeiUriageRate6_1") = 0D
                    Else
                        ' Example: Kingaku5_1 = 300 and Kingaku4_1 = 400 give 75 before
                        ' RoundFrom0To100 is applied.
                        .Item("KazeiUriageRate6_1") = Me.RoundFrom0To100(ShzNullReplace.NDec(.Item("Kingaku5_1")) / ShzNullReplace.NDec(.Item("Kingaku4_1")) * 100)
                    End If
                End If
            End If
            ' Same rules as the first column, applied to the second column.
            If Not ShzNullReplace.NBool(.Item("KazeiUriageRate6_2Kbn")) Then
                If ShzNullReplace.NDec(.Item("Kingaku4_2")) <= 0 Then
                    If ShzNullReplace.NDec(.Item("Kingaku5_2")) <= 0 Then
                        .Item("KazeiUriageRate6_2") = 0D
                    Else
                        .Item("KazeiUriageRate6_2") = 100D
                    End If
                Else
                    If ShzNullReplace.NDec(.Item("Kingaku5_2")) < 0 Then
                        .Item("KazeiUriageRate6_2") = 0D
                    Else
                        .Item("KazeiUriageRate6_2") = Me.RoundFrom0To100(ShzNullReplace.NDec(.Item("Kingaku5_2")) / ShzNullReplace.NDec(.Item("Kingaku4_2")) * 100)
                    End If
                End If
            End If


            '８　控除対象仕入税額の計算の基礎となる消費税額

            If Not ShzNullReplace.NBool(.Item("Kingaku8_1Kbn")) Then
                ' This uses the rate before it is truncated further down. Example: Kingaku7_1 =
                ' 1080 at a rate of 50 gives 540, and 540 × 100 / 108 = 500.
                .Item("Kingaku8_1") = Math.RoundDown((ShzNullReplace.NDec(.Item("Kingaku7_1")) * ShzNullReplace.NDec(.Item("KazeiUriageRate6_1")) / 100) * 100 / 108, 0)
            End If
            If Not ShzNullReplace.NBool(.Item("Kingaku8_2Kbn")) Then
                .Item("Kingaku8_2") = Math.RoundDown((ShzNullReplace.NDec(.Item("Kingaku7_2")) * ShzNullReplace.NDec(.Item("KazeiUriageRate6_2")) / 100) * 100 / 108, 0)
            End If
            ' This must come after both column values are set. A true flag keeps the stored value
            ' in that sum.
            .Item("Kingaku8") = ShzNullReplace.NDec(.Item("Kingaku8_1")) + ShzNullReplace.NDec(.Item("Kingaku8_2"))
            '９　控除対象仕入税額の計算の基礎となる消費税額

            If Not ShzNullReplace.NBool(.Item("Kingaku9_1Kbn")) Then
                ' Example: 1080 − 540 = 540, and 540 × 100 / 110 = 490.9, which RoundDown reduces
                ' to 0 decimal places.
                .Item("Kingaku9_1") = Math.RoundDown((ShzNullReplace.NDec(.Item("Kingaku7_1")) - (ShzNullReplace.NDec(.Item("Kingaku7_1")) * ShzNullReplace.NDec(.Item("KazeiUriageRate6_1")) / 100)) * 100 / 110, 0)
            End If
            If Not ShzNullReplace.NBool(.Item("Kingaku9_2Kbn")) Then
                .Item("Kingaku9_2") = Math.RoundDown((ShzNullReplace.NDec(.Item("Kingaku7_2")) - (ShzNullReplace.NDec(.Item("Kingaku7_2")) * ShzNullReplace.NDec(.Item("KazeiUriageRate6_2")) / 100)) * 100 / 110, 0)
            End If
            .Item("Kingaku9") = ShzNullReplace.NDec(.Item("Kingaku9_1")) + ShzNullReplace.NDec(.Item("Kingaku9_2"))

            '12　仮払消費税額等の計
            .Item("Kingaku12") = ShzNullReplace.NDec(.Item("Kingaku8")) + ShzNullReplace.NDec(.Item("Kingaku10"))
            '13　控除対象仕入税額の計算の基礎となる税額
            .Item("Kingaku13") = ShzNullReplace.NDec(.Item("Kingaku9")) + ShzNullReplace.NDec(.Item("Kingaku11"))
        End With

        'データセット項目の設定
        ds = DatasetLimitCheck(ds, "T_Shz10PerT05x02x", 99999999999999D, -99999999999999D)

        '個別項目チェック
        With ds.Tables("T_Shz10PerT05x02x").Rows(0)
            ' Rates are cut to whole numbers only after steps 8 and 9 have used the unrounded
            ' values.
            .Item("KazeiUriageRate6_1") = Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageRate6_1")), 0)
            .Item("KazeiUriageRate6_2") = Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageRate6_2")), 0)

            ' The rates get a ±999 bound of their own, separate from the 14-digit bound applied to
            ' the whole table.
            .Item("KazeiUriageRate6_1") = Me.LimitCheck(.Item("KazeiUriageRate6_1"), 999D, -999D)
            .Item("KazeiUriageRate6_2") = Me.LimitCheck(.Item("KazeiUriageRate6_2"), 999D, -999D)

        End With
        ' The DataSet returned is the one handed back by DatasetLimitCheck.
        Return ds
    End Function

End Class
