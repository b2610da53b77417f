Imports Jalnorex.Ixvorio.Shz.Data2005

Imports Jalnorex.Ixvorio.Shz.Data2005.ShzConst
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace

Partial Public Class ShzCalcLogic

#Region "仕入税額計算表 計算関数"

#Region "仕入税額計算表５－３までの計算関数"
    ''' <summary>
    ''' Fills the fifteen two-category results, Fhyo5_3Kingaku22 to 36, for column i from row 0 of
    ''' the return. Categories 1 to 6 are paired in order (1-2, 1-3 … 5-6). Each pair passes its
    ''' flags, its two amounts and its two rates to ShiireZeiCalc. Category n's amount is always
    ''' read from column C (7C for 1 up to 12C for 6), whatever i is.
    ''' </summary>
    Private Function ShiireZeiCalcSub_F53(ByVal ds As DataSet, ByVal i As String, ByVal useGyoshu1 As Boolean, _
        ByVal useGyoshu2 As Boolean, ByVal useGyoshu3 As Boolean, ByVal useGyoshu4 As Boolean, ByVal useGyoshu5 As Boolean, ByVal useGyoshu6 As Boolean) As DataSet

        ' The table must exist and hold at least one row; only row 0 is read and written.
        With ds.Tables("T_ShzVR030Fhyo5_3Kani").Rows(0)
            ' Every call below passes the target's current value in and then overwrites it with
            ' the result. No call reads a column that another call here writes, so the fifteen
            ' assignments can be reordered freely.
            .Item(String.Format("Fhyo5_3Kingaku22{0}", i)) = Me.ShiireZeiCalc(useGyoshu1, useGyoshu2, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku22{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku22" & i), .Item("Fhyo5_3Kingaku7C"), .Item("Fhyo5_3Kingaku8C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku14" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.9D, 0.8D)
            ' Pair 1-3. Each result index follows the pair order. The five pairs that start with
            ' category 1 take 22 to 26, so category k (2 to 6) lands at 20+k, which is 23 here.
            ' The rate for category n is 1.0 minus 0.1×n, so category 3 passes 0.7 while category
            ' 1 keeps 0.9.
            .Item(String.Format("Fhyo5_3Kingaku23{0}", i)) = Me.ShiireZeiCalc(useGyoshu1, useGyoshu3, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku23{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku23" & i), .Item("Fhyo5_3Kingaku7C"), .Item("Fhyo5_3Kingaku9C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku14" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.9D, 0.7D)
            ' Pair 1-4 writes to 24{i} and reads category 4's amount from 10C, because category
            ' n's amount always sits at index 6+n. The base column 14{i} is clamped with Math.Max
            ' before the call. A stored -1,200 therefore reaches ShiireZeiCalc as 0, while 3,500
            ' passes as 3,500.
            .Item(String.Format("Fhyo5_3Kingaku24{0}", i)) = Me.ShiireZeiCalc(useGyoshu1, useGyoshu4, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku24{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku24" & i), .Item("Fhyo5_3Kingaku7C"), .Item("Fhyo5_3Kingaku10C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku14" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.9D, 0.6D)
            ' Pair 1-5 writes to 25{i} with rates 0.9 and 0.5. VB's If operator evaluates only the
            ' branch it picks. So when i is "C", the 25CKbn cell is never read and False is
            ' passed. For any other column, the 25{i}Kbn cell is converted with NBool and passed
            ' as the third flag.
            .Item(String.Format("Fhyo5_3Kingaku25{0}", i)) = Me.ShiireZeiCalc(useGyoshu1, useGyoshu5, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku25{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku25" & i), .Item("Fhyo5_3Kingaku7C"), .Item("Fhyo5_3Kingaku11C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku14" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.9D, 0.5D)
            ' Pair 1-6 is the last pair for category 1, writing to 26{i} and using 12C with rate
            ' 0.4. The cells 4{i}, 6C and 13{i} go unchanged into every one of the fifteen calls.
            ' Only the target, the two category amounts, the base column and the two rates differ
            ' from call to call.
            .Item(String.Format("Fhyo5_3Kingaku26{0}", i)) = Me.ShiireZeiCalc(useGyoshu1, useGyoshu6, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku26{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku26" & i), .Item("Fhyo5_3Kingaku7C"), .Item("Fhyo5_3Kingaku12C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku14" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.9D, 0.4D)
            ' The first category is now 2, so the base column switches from 14 to 15.
            .Item(String.Format("Fhyo5_3Kingaku27{0}", i)) = Me.ShiireZeiCalc(useGyoshu2, useGyoshu3, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku27{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku27" & i), .Item("Fhyo5_3Kingaku8C"), .Item("Fhyo5_3Kingaku9C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku15" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.8D, 0.7D)
            ' Pair 2-4 writes to 28{i}. The four pairs that start with category 2 take 27 to 30,
            ' so 28 comes right after 27 for pair 2-3. The rates 0.8 and 0.6 come from 1.0-0.1×2
            ' and 1.0-0.1×4. The use flags for categories 2 and 4 are passed in the same order as
            ' their amounts and rates.
            .Item(String.Format("Fhyo5_3Kingaku28{0}", i)) = Me.ShiireZeiCalc(useGyoshu2, useGyoshu4, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku28{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku28" & i), .Item("Fhyo5_3Kingaku8C"), .Item("Fhyo5_3Kingaku10C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku15" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.8D, 0.6D)
            ' Pair 2-5 writes to 29{i}, reading 8C and 11C. Apart from the clamped base column,
            ' every cell is handed over as the raw row value with no conversion here. How empty or
            ' DBNull cells affect the result is therefore decided inside ShiireZeiCalc alone.
            .Item(String.Format("Fhyo5_3Kingaku29{0}", i)) = Me.ShiireZeiCalc(useGyoshu2, useGyoshu5, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku29{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku29" & i), .Item("Fhyo5_3Kingaku8C"), .Item("Fhyo5_3Kingaku11C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku15" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.8D, 0.5D)
            ' Pair 2-6 writes to 30{i} with rates 0.8 and 0.4, and it is the last result that uses
            ' base column 15. The current value of 30{i} is read as an argument before the
            ' assignment replaces it. The previous result is thus an input to its own
            ' recalculation, as with every target here.
            .Item(String.Format("Fhyo5_3Kingaku30{0}", i)) = Me.ShiireZeiCalc(useGyoshu2, useGyoshu6, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku30{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku30" & i), .Item("Fhyo5_3Kingaku8C"), .Item("Fhyo5_3Kingaku12C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku15" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.8D, 0.4D)
            ' The first category is now 3, so the base column is 16.
            .Item(String.Format("Fhyo5_3Kingaku31{0}", i)) = Me.ShiireZeiCalc(useGyoshu3, useGyoshu4, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku31{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku31" & i), .Item("Fhyo5_3Kingaku9C"), .Item("Fhyo5_3Kingaku10C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku16" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.7D, 0.6D)
            ' Pair 3-5 writes to 32{i}, reading 9C and 11C with rates 0.7 and 0.5. Base column
            ' 16{i} is shared by all three pairs that start with category 3, which write 31 to 33.
            ' A change to 16{i} therefore moves all three results on the next call.
            .Item(String.Format("Fhyo5_3Kingaku32{0}", i)) = Me.ShiireZeiCalc(useGyoshu3, useGyoshu5, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku32{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku32" & i), .Item("Fhyo5_3Kingaku9C"), .Item("Fhyo5_3Kingaku11C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku16" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.7D, 0.5D)
            ' Pair 3-6 writes to 33{i}. The index follows from counting the earlier pairs.
            ' Categories 1 and 2 account for 5+4=9, and pairs 3-4 and 3-5 add 2 more. That gives
            ' 22+11=33. The rates are 0.7 and 0.4, and the amounts are read from 9C and 12C.
            .Item(String.Format("Fhyo5_3Kingaku33{0}", i)) = Me.ShiireZeiCalc(useGyoshu3, useGyoshu6, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku33{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku33" & i), .Item("Fhyo5_3Kingaku9C"), .Item("Fhyo5_3Kingaku12C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku16" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.7D, 0.4D)
            ' The first category is now 4, so the base column is 17.
            .Item(String.Format("Fhyo5_3Kingaku34{0}", i)) = Me.ShiireZeiCalc(useGyoshu4, useGyoshu5, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku34{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku34" & i), .Item("Fhyo5_3Kingaku10C"), .Item("Fhyo5_3Kingaku11C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku17" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.6D, 0.5D)
            ' Pair 4-6 writes to 35{i} with rates 0.6 and 0.4, reading 10C and 12C, and shares
            ' base column 17 with pair 4-5. When i is "C", the target, the base, 4C, 13C and both
            ' category amounts all come from column C of the same row.
            .Item(String.Format("Fhyo5_3Kingaku35{0}", i)) = Me.ShiireZeiCalc(useGyoshu4, useGyoshu6, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku35{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku35" & i), .Item("Fhyo5_3Kingaku10C"), .Item("Fhyo5_3Kingaku12C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku17" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.6D, 0.4D)
            ' The last pair is 5-6, using base column 18.
            .Item(String.Format("Fhyo5_3Kingaku36{0}", i)) = Me.ShiireZeiCalc(useGyoshu5, useGyoshu6, _
                            If(i = "C", False, NBool(.Item(String.Format("Fhyo5_3Kingaku36{0}Kbn", i)))), _
                            .Item("Fhyo5_3Kingaku36" & i), .Item("Fhyo5_3Kingaku11C"), .Item("Fhyo5_3Kingaku12C"), _
                            Math.Max(NDec(.Item("Fhyo5_3Kingaku18" & i), False), 0D), _
                            .Item("Fhyo5_3Kingaku4" & i), .Item("Fhyo5_3Kingaku6C"), .Item("Fhyo5_3Kingaku13" & i), _
                            0.5D, 0.4D)
        End With
        ' Returns the same DataSet instance that was passed in, now changed in place.
        Return ds
    End Function
#End Region

#End Region

End Class
