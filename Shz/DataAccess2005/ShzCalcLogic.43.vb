' Fills fifteen pairwise result columns in the first row of the Fhyo5_2 table for one column
' suffix, one column for each unordered pair of the six categories flagged by useGyoshu1 through
' useGyoshu6. Each value comes from ShiireZeiCalc. It is given the pair's two flags, a per-column
' Kbn flag, the column's current value, the two categories' amounts from the Fhyo5_1 table's first
' row, a per-pair amount floored at zero, three shared amounts, and two fixed decimals tied to the
' two categories. The suffix i picks which Fhyo5_2 columns are read and written, while Fhyo5_1
' columns always carry the fixed "F" suffix. The DataSet is changed in place and the same instance
' is returned.
Option Strict On
Option Explicit On
Imports System.Data.SqlClient
Imports Jalnorex.Tools.Log
Imports Jalnorex.Tools.Utilities
Imports Jalnorex.Ixvorio.Fwk.Base.Utilities
Imports Jalnorex.Ixvorio.Fwk.Base.Attribute
Imports Jalnorex.Ixvorio.Fwk.Data.DataAccess2005
Imports Jalnorex.Ixvorio.Cmn.Data2005
Imports Jalnorex.Ixvorio.Shz.Base.Consts
Imports Jalnorex.Ixvorio.Shz.Base.Structures
Imports Jalnorex.Ixvorio.Shz.Base.ShzUtilities
Imports Jalnorex.Ixvorio.Shz.Base.Enums
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "内部処理"

#Region "内部処理(計算用)"

    ''' <summary>
    ''' 仕入税額計算（工種ごと）
    ''' </summary>
    Private Function ShiireZeiCalcSub_F52_10P(ByVal ds As DataSet, ByVal i As String _
                                            , ByVal useGyoshu1 As Boolean _
                                            , ByVal useGyoshu2 As Boolean _
                                            , ByVal useGyoshu3 As Boolean _
                                            , ByVal useGyoshu4 As Boolean _
                                            , ByVal useGyoshu5 As Boolean _
                                            , ByVal useGyoshu6 As Boolean _
                                            ) As DataSet

        ' Only row 0 of the Fhyo5_2 table is read and written. An empty table makes Rows(0) throw
        ' IndexOutOfRangeException. A missing table makes Tables(name) return Nothing, so .Rows
        ' throws NullReferenceException.
        Dim dtrF52_10Per As DataRow = ds.Tables("T_Shz10PerFhyo5_2Kani").Rows(0)
        ' The Fhyo5_1 row is only read here, and its column names never use i. Columns 7F, 8F, 9F,
        ' 10F, 11F and 12F belong to categories 1 to 6 in that order, and every one of the fifteen
        ' calls also passes 6F.
        Dim dtrF51_10Per As DataRow = ds.Tables("T_Shz10PerFhyo5_1Kani").Rows(0)

        ' Targets 22 to 36 walk the pairs in order: (1,2) to (1,6) fill 22 to 26, (2,3) to (2,6)
        ' fill 27 to 30, (3,4) to (3,6) fill 31 to 33, (4,5) and (4,6) fill 34 and 35, and (5,6)
        ' fills 36. Each target column is read only by its own call. Columns 4, 13 and 14 to 18
        ' are never written here, so the fifteen assignments give the same results in any order.
        With dtrF52_10Per
            ' Pair (1,2), and the argument layout every call repeats. The first two arguments are
            ' the flags of the lower- and higher-numbered category. The third is the column's Kbn
            ' flag: when i is "X", AndAlso short-circuits to False and the Kbn column is never
            ' read. Otherwise, for i = "A", the flag comes from "Fhyo5_2Kingaku22AKbn". The fourth
            ' is the value stored in the target before it is overwritten. Next come the Fhyo5_1
            ' amounts for both categories and column 14 & i with negatives raised to 0, so -500
            ' becomes 0 while 1200 stays 1200. Then columns 4 & i, 6F and 13 & i follow, and the
            ' call ends with the two categories' decimals.
            .Item("Fhyo5_2Kingaku22" & i) = ShiireZeiCalc(useGyoshu1 _
                                                         , useGyoshu2 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku22" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku22" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku7F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku8F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku14" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.9D _
                                                         , 0.8D _
                                                         )
            ' Pair (1,3) keeps category 1's amount 7F, floored column 14 and decimal 0.9, and
            ' pairs them with category 3's amount 9F and decimal 0.7. The result goes to column
            ' 23.
            .Item("Fhyo5_2Kingaku23" & i) = ShiireZeiCalc(useGyoshu1 _
                                                         , useGyoshu3 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku23" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku23" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku7F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku9F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku14" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.9D _
                                                         , 0.7D _
                                                         )
            ' Pair (1,4) sends 7F and 10F with decimals 0.9 and 0.6 into column 24. It still
            ' floors column 14, which every pair led by category 1 shares.
            .Item("Fhyo5_2Kingaku24" & i) = ShiireZeiCalc(useGyoshu1 _
                                                         , useGyoshu4 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku24" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku24" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku7F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku10F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku14" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.9D _
                                                         , 0.6D _
                                                         )
            ' Pair (1,5) uses category 5's amount 11F and decimal 0.5 beside category 1's values,
            ' and the result is written to column 25.
            .Item("Fhyo5_2Kingaku25" & i) = ShiireZeiCalc(useGyoshu1 _
                                                         , useGyoshu5 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku25" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku25" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku7F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku11F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku14" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.9D _
                                                         , 0.5D _
                                                         )
            ' Pair (1,6) is the last one led by category 1. It uses 12F and decimal 0.4 for
            ' category 6, and the result goes to column 26.
            .Item("Fhyo5_2Kingaku26" & i) = ShiireZeiCalc(useGyoshu1 _
                                                         , useGyoshu6 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku26" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku26" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku7F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku12F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku14" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.9D _
                                                         , 0.4D _
                                                         )
            ' Pairs led by category 2 start here. The floored amount moves from column 14 to
            ' column 15, the first Fhyo5_1 amount becomes 8F, and the first decimal becomes 0.8.
            ' Pair (2,3) adds 9F and 0.7, and the result goes to column 27.
            .Item("Fhyo5_2Kingaku27" & i) = ShiireZeiCalc(useGyoshu2 _
                                                         , useGyoshu3 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku27" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku27" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku8F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku9F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku15" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.8D _
                                                         , 0.7D _
                                                         )
            ' Pair (2,4) sends 8F and 10F with decimals 0.8 and 0.6, plus column 15 floored at
            ' zero, into column 28.
            .Item("Fhyo5_2Kingaku28" & i) = ShiireZeiCalc(useGyoshu2 _
                                                         , useGyoshu4 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku28" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku28" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku8F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku10F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku15" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.8D _
                                                         , 0.6D _
                                                         )
            ' Pair (2,5) pairs category 2's values with 11F and decimal 0.5, and the result is
            ' written to column 29.
            .Item("Fhyo5_2Kingaku29" & i) = ShiireZeiCalc(useGyoshu2 _
                                                         , useGyoshu5 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku29" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku29" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku8F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku11F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku15" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.8D _
                                                         , 0.5D _
                                                         )
            ' Pair (2,6) is the last one using floored column 15. It adds 12F and decimal 0.4, and
            ' the result goes to column 30.
            .Item("Fhyo5_2Kingaku30" & i) = ShiireZeiCalc(useGyoshu2 _
                                                         , useGyoshu6 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku30" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku30" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku8F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku12F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku15" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.8D _
                                                         , 0.4D _
                                                         )
            ' Pairs led by category 3 use floored column 16, Fhyo5_1 amount 9F and decimal 0.7.
            ' Pair (3,4) adds 10F and 0.6, and the result goes to column 31.
            .Item("Fhyo5_2Kingaku31" & i) = ShiireZeiCalc(useGyoshu3 _
                                                         , useGyoshu4 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku31" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku31" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku9F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku10F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku16" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.7D _
                                                         , 0.6D _
                                                         )
            ' Pair (3,5) sends 9F and 11F with decimals 0.7 and 0.5, plus column 16 floored at
            ' zero, into column 32.
            .Item("Fhyo5_2Kingaku32" & i) = ShiireZeiCalc(useGyoshu3 _
                                                         , useGyoshu5 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku32" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku32" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku9F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku11F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku16" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.7D _
                                                         , 0.5D _
                                                         )
            ' Pair (3,6) is the last one using column 16. It pairs 9F and 0.7 with 12F and 0.4,
            ' and the result goes to column 33.
            .Item("Fhyo5_2Kingaku33" & i) = ShiireZeiCalc(useGyoshu3 _
                                                         , useGyoshu6 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku33" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku33" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku9F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku12F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku16" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.7D _
                                                         , 0.4D _
                                                         )
            ' Pairs led by category 4 use floored column 17, amount 10F and decimal 0.6. Pair
            ' (4,5) adds 11F and 0.5, and the result goes to column 34.
            .Item("Fhyo5_2Kingaku34" & i) = ShiireZeiCalc(useGyoshu4 _
                                                         , useGyoshu5 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku34" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku34" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku10F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku11F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku17" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.6D _
                                                         , 0.5D _
                                                         )
            ' Pair (4,6) sends 10F and 12F with decimals 0.6 and 0.4, plus column 17 floored at
            ' zero, into column 35.
            .Item("Fhyo5_2Kingaku35" & i) = ShiireZeiCalc(useGyoshu4 _
                                                         , useGyoshu6 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku35" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku35" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku10F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku12F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku17" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.6D _
                                                         , 0.4D _
                                                         )
            ' Pair (5,6) is the only pair led by category 5, so it is the only call that reads
            ' column 18. Like the others, it raises that column to 0 when negative before passing
            ' it. It uses 11F and 12F with decimals 0.5 and 0.4, and the result goes to column 36.
            .Item("Fhyo5_2Kingaku36" & i) = ShiireZeiCalc(useGyoshu5 _
                                                         , useGyoshu6 _
                                                         , (i <> "X") AndAlso NBool(.Item("Fhyo5_2Kingaku36" & i & "Kbn")) _
                                                         , .Item("Fhyo5_2Kingaku36" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku11F") _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku12F") _
                                                         , Math.Max(NDec(.Item("Fhyo5_2Kingaku18" & i), Nothing), 0) _
                                                         , .Item("Fhyo5_2Kingaku4" & i) _
                                                         , dtrF51_10Per.Item("Fhyo5_1Kingaku6F") _
                                                         , .Item("Fhyo5_2Kingaku13" & i) _
                                                         , 0.5D _
                                                         , 0.4D _
                                                         )

        End With

        ' The returned object is the same DataSet that was passed in. Its Fhyo5_2 row 0 has
        ' already been updated through the DataRow, so a caller that holds the original reference
        ' sees the new values whether or not it uses the return value.
        Return ds

    End Function

#End Region

#End Region

End Class
