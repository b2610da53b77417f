' Computes, for one column suffix, fifteen entries on the first row of T_Shz10PerFhyo5_1Kani, one
' for each pair of the six business types. Each entry comes from ShiireZeiCalc. Its inputs are the
' pair's two use flags, a per-entry Kbn flag, the entry's current value, the pair's two F-suffixed
' columns, a column chosen by the pair's first type and clamped at zero, the shared columns 4, 6F
' and 13, and the pair's two rates. The DataSet is updated in place and the same instance is
' returned.
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace

Partial Public Class ShzCalcLogic

#Region "1.4 消費税表5 2種類以上の事業　控除対象仕入税額計算"

    ''' <summary>
    ''' ShiireZeiCalcSub_F51_10P
    ''' 2種類以上の事業の場合の控除対象仕入税額計算サブロジック 消費税10％
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <param name="i">列名サフィックス</param>
    ''' <param name="useGyoshu1">第一種事業使用フラグ</param>
    ''' <param name="useGyoshu2">第二種事業使用フラグ</param>
    ''' <param name="useGyoshu3">第三種事業使用フラグ</param>
    ''' <param name="useGyoshu4">第四種事業使用フラグ</param>
    ''' <param name="useGyoshu5">第五種事業使用フラグ</param>
    ''' <param name="useGyoshu6">第六種事業使用フラグ</param>
    ''' <returns></returns>
    Private Function ShiireZeiCalcSub_F51_10P(ByVal ds As DataSet,
                               ByVal i As String,
                               ByVal useGyoshu1 As Boolean,
                               ByVal useGyoshu2 As Boolean,
                               ByVal useGyoshu3 As Boolean,
                               ByVal useGyoshu4 As Boolean,
                               ByVal useGyoshu5 As Boolean,
                               ByVal useGyoshu6 As Boolean) As DataSet

        ' Only row 0 is read and written, so the table must already hold at least one row.
        ' Business type n maps to F column 6+n (type 1 → 7F, type 6 → 12F) and to rate 1.0 − n×0.1
        ' (type 1 → 0.9, type 6 → 0.4). The pair's first type selects the clamped column 13+n
        ' (type 1 → 14, type 5 → 18). No line reads another line's output column, so the fifteen
        ' results do not depend on the order of the assignments.
        With ds.Tables("T_Shz10PerFhyo5_1Kani").Rows(0)
            ' The pair of types 1 and 2 writes column 22. With i = "F", the If operator evaluates
            ' only its False branch, so NBool is skipped and no Fhyo5_1Kingaku22FKbn column is
            ' read; for any other suffix the Kbn column must exist. The target's current value is
            ' read as an argument before the assignment overwrites it. A negative column 14 value
            ' such as -300 reaches ShiireZeiCalc as 0.
            .Item(String.Format("Fhyo5_1Kingaku22{0}", i)) = ShiireZeiCalc(useGyoshu1, useGyoshu2, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku22{0}Kbn", i)))), .Item("Fhyo5_1Kingaku22" & i), .Item("Fhyo5_1Kingaku7F"), .Item("Fhyo5_1Kingaku8F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku14" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.9D, 0.8D)
            ' Type 1 paired with types 3 to 6 fills columns 23 to 26. Across these four lines only
            ' the second flag, the second F column (9F to 12F) and the second rate (0.7 down to
            ' 0.4) change. Column 14 and rate 0.9 stay fixed for the first type.
            .Item(String.Format("Fhyo5_1Kingaku23{0}", i)) = ShiireZeiCalc(useGyoshu1, useGyoshu3, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku23{0}Kbn", i)))), .Item("Fhyo5_1Kingaku23" & i), .Item("Fhyo5_1Kingaku7F"), .Item("Fhyo5_1Kingaku9F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku14" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.9D, 0.7D)
            .Item(String.Format("Fhyo5_1Kingaku24{0}", i)) = ShiireZeiCalc(useGyoshu1, useGyoshu4, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku24{0}Kbn", i)))), .Item("Fhyo5_1Kingaku24" & i), .Item("Fhyo5_1Kingaku7F"), .Item("Fhyo5_1Kingaku10F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku14" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.9D, 0.6D)
            .Item(String.Format("Fhyo5_1Kingaku25{0}", i)) = ShiireZeiCalc(useGyoshu1, useGyoshu5, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku25{0}Kbn", i)))), .Item("Fhyo5_1Kingaku25" & i), .Item("Fhyo5_1Kingaku7F"), .Item("Fhyo5_1Kingaku11F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku14" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.9D, 0.5D)
            .Item(String.Format("Fhyo5_1Kingaku26{0}", i)) = ShiireZeiCalc(useGyoshu1, useGyoshu6, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku26{0}Kbn", i)))), .Item("Fhyo5_1Kingaku26" & i), .Item("Fhyo5_1Kingaku7F"), .Item("Fhyo5_1Kingaku12F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku14" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.9D, 0.4D)

            ' Pairs starting with type 2 fill columns 27 to 30, taking the clamped column 15 and
            ' rate 0.8 for the first type.
            .Item(String.Format("Fhyo5_1Kingaku27{0}", i)) = ShiireZeiCalc(useGyoshu2, useGyoshu3, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku27{0}Kbn", i)))), .Item("Fhyo5_1Kingaku27" & i), .Item("Fhyo5_1Kingaku8F"), .Item("Fhyo5_1Kingaku9F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku15" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.8D, 0.7D)
            .Item(String.Format("Fhyo5_1Kingaku28{0}", i)) = ShiireZeiCalc(useGyoshu2, useGyoshu4, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku28{0}Kbn", i)))), .Item("Fhyo5_1Kingaku28" & i), .Item("Fhyo5_1Kingaku8F"), .Item("Fhyo5_1Kingaku10F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku15" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.8D, 0.6D)
            ' Types 2 and 5 combine 8F with 11F and rates 0.8 with 0.5, writing column 29.
            .Item(String.Format("Fhyo5_1Kingaku29{0}", i)) = ShiireZeiCalc(useGyoshu2, useGyoshu5, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku29{0}Kbn", i)))), .Item("Fhyo5_1Kingaku29" & i), .Item("Fhyo5_1Kingaku8F"), .Item("Fhyo5_1Kingaku11F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku15" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.8D, 0.5D)
            .Item(String.Format("Fhyo5_1Kingaku30{0}", i)) = ShiireZeiCalc(useGyoshu2, useGyoshu6, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku30{0}Kbn", i)))), .Item("Fhyo5_1Kingaku30" & i), .Item("Fhyo5_1Kingaku8F"), .Item("Fhyo5_1Kingaku12F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku15" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.8D, 0.4D)

            ' Pairs starting with type 3 fill columns 31 to 33, using the clamped column 16 and
            ' rate 0.7.
            .Item(String.Format("Fhyo5_1Kingaku31{0}", i)) = ShiireZeiCalc(useGyoshu3, useGyoshu4, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku31{0}Kbn", i)))), .Item("Fhyo5_1Kingaku31" & i), .Item("Fhyo5_1Kingaku9F"), .Item("Fhyo5_1Kingaku10F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku16" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.7D, 0.6D)
            .Item(String.Format("Fhyo5_1Kingaku32{0}", i)) = ShiireZeiCalc(useGyoshu3, useGyoshu5, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku32{0}Kbn", i)))), .Item("Fhyo5_1Kingaku32" & i), .Item("Fhyo5_1Kingaku9F"), .Item("Fhyo5_1Kingaku11F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku16" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.7D, 0.5D)
            .Item(String.Format("Fhyo5_1Kingaku33{0}", i)) = ShiireZeiCalc(useGyoshu3, useGyoshu6, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku33{0}Kbn", i)))), .Item("Fhyo5_1Kingaku33" & i), .Item("Fhyo5_1Kingaku9F"), .Item("Fhyo5_1Kingaku12F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku16" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.7D, 0.4D)

            ' Pairs starting with type 4 fill columns 34 and 35, using the clamped column 17 and
            ' rate 0.6.
            .Item(String.Format("Fhyo5_1Kingaku34{0}", i)) = ShiireZeiCalc(useGyoshu4, useGyoshu5, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku34{0}Kbn", i)))), .Item("Fhyo5_1Kingaku34" & i), .Item("Fhyo5_1Kingaku10F"), .Item("Fhyo5_1Kingaku11F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku17" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.6D, 0.5D)
            .Item(String.Format("Fhyo5_1Kingaku35{0}", i)) = ShiireZeiCalc(useGyoshu4, useGyoshu6, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku35{0}Kbn", i)))), .Item("Fhyo5_1Kingaku35" & i), .Item("Fhyo5_1Kingaku10F"), .Item("Fhyo5_1Kingaku12F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku17" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.6D, 0.4D)

            ' The last pair, types 5 and 6, fills column 36 from column 18 with rates 0.5 and 0.4.
            ' Type 6 is never the first of a pair, so no clamped column 19 is read.
            .Item(String.Format("Fhyo5_1Kingaku36{0}", i)) = ShiireZeiCalc(useGyoshu5, useGyoshu6, If(i = "F", False, NBool(.Item(String.Format("Fhyo5_1Kingaku36{0}Kbn", i)))), .Item("Fhyo5_1Kingaku36" & i), .Item("Fhyo5_1Kingaku11F"), .Item("Fhyo5_1Kingaku12F"), Math.Max(NDec(.Item("Fhyo5_1Kingaku18" & i), False), 0D), .Item("Fhyo5_1Kingaku4" & i), .Item("Fhyo5_1Kingaku6F"), .Item("Fhyo5_1Kingaku13" & i), 0.5D, 0.4D)
        End With
        ' The DataSet passed in is returned, now holding the fifteen values just written for
        ' suffix i.
        Return ds
    End Function

#End Region

End Class
