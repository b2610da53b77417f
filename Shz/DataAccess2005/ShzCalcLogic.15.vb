Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace

Partial Public Class ShzCalcLogic
#Region " 拡張領域 "
    ''' <summary>
    ''' Writes the ten two-type results into the first row of T_Shz8perFhyo5_2Kani in place and
    ''' returns the same DataSet. An empty table throws on Rows(0).
    ''' </summary>
    Private Function ShiireZeiCalcSub_F52_8P( _
        ByVal ds As DataSet, _
        ByVal i As String, _
        ByVal useGyoshu1 As Boolean, _
        ByVal useGyoshu2 As Boolean, _
        ByVal useGyoshu3 As Boolean, _
        ByVal useGyoshu4 As Boolean, _
        ByVal useGyoshu5 As Boolean _
        ) As DataSet

        ' Fills the pair columns 20 to 29 of one column set in the first row of
        ' T_Shz8perFhyo5_2Kani. There is one column per pair of the five types, in ascending
        ' order: (1,2), (1,3), (1,4), (1,5), (2,3) and so on up to (4,5). The suffix i picks the
        ' set that supplies columns 4, 12, 13 to 17, the targets and their Kbn flags, while
        ' columns 6 to 11 always come from set D. For each pair, ShiireZeiCalc gets the target's
        ' current value, both types' D amounts, the lower type's clamped total, columns 4 and 12,
        ' and both rates, and its result overwrites the target.
        Const theMasterTable As String = "T_Shz8perFhyo5_2Kani"
        ' dr points to the row inside ds, so writing its columns below changes the caller's
        ' DataSet, and rows after the first are never touched.
        Dim dr As DataRow = ds.Tables(theMasterTable).Rows(0)

        ' Each variable holds one type's column 13 to 17 amount from set i, after NDec and the
        ' clamp below.
        Dim pKei13 As decimal
        Dim pKei14 As decimal
        Dim pKei15 As decimal
        Dim pKei16 As decimal
        Dim pKei17 As decimal

        ' Negative totals are clamped to zero before they reach any pair. Each pair gets the total
        ' of its lower-numbered type: 13 for type 1, 14 for type 2, and so on.
        pKei13 = NDec(dr("Fhyo5_2Kingaku13" & i), False) : If pKei13 < 0 Then pKei13 = 0
        pKei14 = NDec(dr("Fhyo5_2Kingaku14" & i), False) : If pKei14 < 0 Then pKei14 = 0
        pKei15 = NDec(dr("Fhyo5_2Kingaku15" & i), False) : If pKei15 < 0 Then pKei15 = 0
        pKei16 = NDec(dr("Fhyo5_2Kingaku16" & i), False) : If pKei16 < 0 Then pKei16 = 0
        pKei17 = NDec(dr("Fhyo5_2Kingaku17" & i), False) : If pKei17 < 0 Then pKei17 = 0

        ' For column set "D" the flag is always False and its Kbn column is never read. Other sets
        ' take the flag from their own Kbn column.
        Dim fKbn As Boolean = _
             (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku20" & i & "Kbn"))
        ' The calls may run in any order. Each one writes only its own column 20 to 29, and no
        ' other call reads that column.
        dr("Fhyo5_2Kingaku20" & i) = ShiireZeiCalc(useGyoshu1, useGyoshu2, fKbn, dr("Fhyo5_2Kingaku20" & i) _
                        , dr("Fhyo5_2Kingaku7D"), dr("Fhyo5_2Kingaku8D") _
                        , pKei13, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.9D, 0.8D)

        ' fKbn is worked out again before every call from that target's own Kbn column, so one
        ' target's flag never carries over into the next call.
        fKbn = (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku21" & i & "Kbn"))
        ' Type n reads column (n+6)D and uses the rate 1 minus n times 0.1. Here types 1 and 3
        ' read 7D and 9D with rates 0.9 and 0.7, and column 21 is the second pair in the ascending
        ' order.
        dr("Fhyo5_2Kingaku21" & i) = ShiireZeiCalc(useGyoshu1, useGyoshu3, fKbn, dr("Fhyo5_2Kingaku21" & i) _
                        , dr("Fhyo5_2Kingaku7D"), dr("Fhyo5_2Kingaku9D") _
                        , pKei13, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.9D, 0.7D)
        fKbn = (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku22" & i & "Kbn"))
        dr("Fhyo5_2Kingaku22" & i) = ShiireZeiCalc(useGyoshu1, useGyoshu4, fKbn, dr("Fhyo5_2Kingaku22" & i) _
                        , dr("Fhyo5_2Kingaku7D"), dr("Fhyo5_2Kingaku10D") _
                        , pKei13, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.9D, 0.6D)
        fKbn = (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku23" & i & "Kbn"))
        dr("Fhyo5_2Kingaku23" & i) = ShiireZeiCalc(useGyoshu1, useGyoshu5, fKbn, dr("Fhyo5_2Kingaku23" & i) _
                        , dr("Fhyo5_2Kingaku7D"), dr("Fhyo5_2Kingaku11D") _
                        , pKei13, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.9D, 0.5D)


        fKbn = (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku24" & i & "Kbn"))
        ' From here the lower type is 2, so pKei14 replaces pKei13 and the first rate becomes 0.8.
        ' The same shift to pKei15 and 0.7 happens at column 27, and to pKei16 and 0.6 at column
        ' 29.
        dr("Fhyo5_2Kingaku24" & i) = ShiireZeiCalc(useGyoshu2, useGyoshu3, fKbn, dr("Fhyo5_2Kingaku24" & i) _
                        , dr("Fhyo5_2Kingaku8D"), dr("Fhyo5_2Kingaku9D") _
                        , pKei14, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.8D, 0.7D)
        fKbn = (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku25" & i & "Kbn"))
        ' Worked case: the pair (2,4) reads 8D and 10D with rates 0.8 and 0.6 and writes column 25
        ' of set i.
        dr("Fhyo5_2Kingaku25" & i) = ShiireZeiCalc(useGyoshu2, useGyoshu4, fKbn, dr("Fhyo5_2Kingaku25" & i) _
                        , dr("Fhyo5_2Kingaku8D"), dr("Fhyo5_2Kingaku10D") _
                        , pKei14, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.8D, 0.6D)

        fKbn = (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku26" & i & "Kbn"))
        dr("Fhyo5_2Kingaku26" & i) = ShiireZeiCalc(useGyoshu2, useGyoshu5, fKbn, dr("Fhyo5_2Kingaku26" & i) _
                        , dr("Fhyo5_2Kingaku8D"), dr("Fhyo5_2Kingaku11D") _
                        , pKei14, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.8D, 0.5D)

        fKbn = (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku27" & i & "Kbn"))
        dr("Fhyo5_2Kingaku27" & i) = ShiireZeiCalc(useGyoshu3, useGyoshu4, fKbn, dr("Fhyo5_2Kingaku27" & i) _
                        , dr("Fhyo5_2Kingaku9D"), dr("Fhyo5_2Kingaku10D") _
                        , pKei15, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.7D, 0.6D)
        fKbn = (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku28" & i & "Kbn"))
        dr("Fhyo5_2Kingaku28" & i) = ShiireZeiCalc(useGyoshu3, useGyoshu5, fKbn, dr("Fhyo5_2Kingaku28" & i) _
                        , dr("Fhyo5_2Kingaku9D"), dr("Fhyo5_2Kingaku11D") _
                        , pKei15, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.7D, 0.5D)

        fKbn = (i <> "D") _
             AndAlso NBool(dr("Fhyo5_2Kingaku29" & i & "Kbn"))
        ' The last pair, (4,5), closes the ten results; its rates 0.6 and 0.5 are the two lowest
        ' in the table.
        dr("Fhyo5_2Kingaku29" & i) = ShiireZeiCalc(useGyoshu4, useGyoshu5, fKbn, dr("Fhyo5_2Kingaku29" & i) _
                        , dr("Fhyo5_2Kingaku10D"), dr("Fhyo5_2Kingaku11D") _
                        , pKei16, dr("Fhyo5_2Kingaku4" & i), dr("Fhyo5_2Kingaku6D"), dr("Fhyo5_2Kingaku12" & i) _
                        , 0.6D, 0.5D)

        ' Clearing dr only drops this local reference; the row and its new values stay in ds.
        dr = Nothing

        ' The same DataSet instance is returned, so the caller sees the changes through either its
        ' own reference or the return value.
        Return ds
    End Function
#End Region

End Class
