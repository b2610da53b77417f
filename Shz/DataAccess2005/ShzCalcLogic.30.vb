' Fills the calculation row of T_ShzV272TokuKazeiShiire from other tables in the same DataSet,
' using flags in T_ShzBase and M_CmmKomonsakiInfo. When TokuKazeiShiireKbn is set, amounts come
' either from the Fhyo1 row or from the Fhyo2 and KazeiUriage rows, depending on FuhyoYoshikiKbn.
' The totals are then derived from those amounts. When the flag is not set, every amount and
' override flag is cleared instead. The finished table is passed through DatasetLimitCheck before
' the DataSet is returned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic


    '*******************************************************************
    '月別売上計算の際などに算出
    '課税売上割合に準ずる割合を計算
    Public Function ShzV272TokuKazeiShiire(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' Returns ds unchanged when the target table is absent, so none of the other tables'
        ' Rows(0) are read.
        If Not ds.Tables.Contains("T_ShzV272TokuKazeiShiire") Then Return ds

        'データテーブル参照の都合上経過措置計算シートの売上を持ってきている
        Dim dTbl As DataTable
        Dim dRowC As DataRow
        Dim dRow As DataRow
        Dim dRowF1 As DataRow
        Dim dRowF2 As DataRow
        Dim dRowK As DataRow
        ' Each source table must hold at least one row, because Rows(0) on an empty table throws.
        dRowC = ds.Tables("T_ShzV272TokuKazeiShiire").Rows(0)
        dRowF1 = ds.Tables("T_ShzV272Fhyo1Ippan").Rows(0)
        dRowF2 = ds.Tables("T_ShzV272Fhyo2Ippan").Rows(0)

        dRow = ds.Tables("T_ShzBase").Rows(0)
        dRowK = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

        With dRowC
            If NBool(dRow.Item("TokuKazeiShiireKbn")) Then

                ' A FuhyoYoshikiKbn of "1" copies amounts from the Fhyo1 row; any other value uses
                ' the Fhyo2 row and, optionally, T_ShzV272KazeiUriage.
                If NStr(dRow.Item("FuhyoYoshikiKbn")) = "1" Then

                    '第２様式でなく第１様式に転記されている場合の　公式
                    If Not NBool(.Item("Kingaku2Kbn")) Then
                        ' A true Kbn flag keeps the amount already stored, so only amounts whose
                        ' flag is false are overwritten from the source row.
                        .Item("Kingaku2") = NDec(dRowF1.Item("Fhyo1Kingaku1_1D"))
                    End If
                    If Not NBool(.Item("Kingaku3Kbn")) Then
                        .Item("Kingaku3") = NDec(dRowF1.Item("Fhyo1Kingaku1_2D"))
                    End If
                    If Not NBool(.Item("Kingaku5Kbn")) Then
                        .Item("Kingaku5") = NDec(dRowF1.Item("Fhyo1Kingaku5_1D"))
                    End If
                    If Not NBool(.Item("Kingaku6Kbn")) Then
                        .Item("Kingaku6") = NDec(dRowF1.Item("Fhyo1Kingaku5_2D"))
                    End If
                    ' These per-rate figures are copied whatever the Kbn flags say.
                    .Item("ShisanjotoTaika3Per") = NDec(dRowF1.Item("Fhyo1Kingaku1_1A"))
                    .Item("ShisanjotoTaika4Per") = NDec(dRowF1.Item("Fhyo1Kingaku1_1B"))
                    .Item("ShisanjotoTaika63Per") = NDec(dRowF1.Item("Fhyo1Kingaku1_1C"))
                    .Item("ShiharaiTaika63Per") = NDec(dRowF1.Item("Fhyo1Kingaku1_2C"))

                Else

                    ' Kingaku2 is refreshed only when HojinKojinKbn is true, the KazeiUriage table
                    ' exists and Kingaku2Kbn is false; otherwise its earlier value stays.
                    If NBool(dRowK.Item("HojinKojinKbn")) Then
                        If ds.Tables.Contains("T_ShzV272KazeiUriage") Then
                            If Not NBool(.Item("Kingaku2Kbn")) Then
                                dTbl = ds.Tables("T_ShzV272KazeiUriage")
                                ' dRow is reassigned here, and T_ShzBase is not read again after
                                ' this point.
                                dRow = dTbl.Rows(0)
                                .Item("Kingaku2") = NDec(dRow.Item("KazeiUriageKingaku17"))
                            End If
                        End If
                    End If
                    If Not NBool(.Item("Kingaku3Kbn")) Then
                        .Item("Kingaku3") = NDec(dRowF2.Item("Fhyo2Kingaku10"))
                    End If
                    ' In this layout the 3% and 4% columns are zero, and the 6.3% columns mirror
                    ' Kingaku2 and Kingaku3, for example 500000 and 300000.
                    .Item("ShisanjotoTaika3Per") = 0
                    .Item("ShisanjotoTaika4Per") = 0
                    .Item("ShisanjotoTaika63Per") = NDec(.Item("Kingaku2"))
                    .Item("ShiharaiTaika63Per") = NDec(.Item("Kingaku3"))


                End If


                ' Runs after either branch: for example, 1234567 + 100000 gives 1334567, which is
                ' then passed to RoundDown with -3.
                .Item("Kingaku1") = NDec(.Item("Kingaku2")) + NDec(.Item("Kingaku3"))
                .Item("Kingaku1") = Math.RoundDown(NDec(.Item("Kingaku1")), -3)


                ' Unlike Kingaku1, Kingaku4 is stored without RoundDown.
                .Item("Kingaku4") = NDec(.Item("Kingaku5")) + NDec(.Item("Kingaku6"))

                .Item("Gokei3Per") = Math.RoundDown(NDec(.Item("ShisanjotoTaika3Per")), -3)
                .Item("Gokei4Per") = Math.RoundDown(NDec(.Item("ShisanjotoTaika4Per")), -3)
                ' The 10% totals are left untouched by this branch and are only set in the
                ' clearing branch.
                .Item("Gokei63Per") = NDec(.Item("ShisanjotoTaika63Per")) + NDec(.Item("ShiharaiTaika63Per"))
                .Item("Gokei63Per") = Math.RoundDown(NDec(.Item("Gokei63Per")), -3)

            Else

                ' Clearing the Kbn flags as well means a later run with the flag on will overwrite
                ' these amounts from the source rows.
                .Item("Kingaku1") = Decimal.Zero
                .Item("Kingaku2") = Decimal.Zero
                .Item("Kingaku2Kbn") = False
                .Item("Kingaku3") = Decimal.Zero
                .Item("Kingaku3Kbn") = False
                .Item("Kingaku4") = Decimal.Zero
                .Item("Kingaku5") = Decimal.Zero
                .Item("Kingaku5Kbn") = False
                .Item("Kingaku6") = Decimal.Zero
                .Item("Kingaku6Kbn") = False
                .Item("ShisanjotoTaika3Per") = Decimal.Zero
                .Item("ShisanjotoTaika4Per") = Decimal.Zero
                .Item("ShisanjotoTaika63Per") = Decimal.Zero
                .Item("ShisanjotoTaika10Per") = Decimal.Zero
                .Item("ShiharaiTaika63Per") = Decimal.Zero
                .Item("ShiharaiTaika10Per") = Decimal.Zero
                .Item("Gokei3Per") = Decimal.Zero
                .Item("Gokei4Per") = Decimal.Zero
                .Item("Gokei63Per") = Decimal.Zero
                .Item("Gokei10Per") = Decimal.Zero

            End If

        End With

        'iniは使われずコレクションが直接渡される
        ds = DatasetLimitCheck(ds, "T_ShzV272TokuKazeiShiire", 99999999999999D, -99999999999999D)

        ' Callers must use the returned DataSet, since ds now refers to whatever DatasetLimitCheck
        ' returned.
        Return ds


    End Function


End Class
