Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "消費税10%計算-【様式第五号(二)】 (小規模事業者)"

''' <summary>
''' Fills row 0 of T_Shz10PerFhyo5_2Kani from row 0 of T_ShzBase, M_CmmKomonsakiInfo,
''' T_Shz10PerFhyo4_2Kani and T_Shz10PerFhyo5_1Kani. It also rewrites the 1_1C, 1_1X, 1A-1C and
''' 1X fields of the 4_2 row. userContext is not read here.
''' </summary>
Public Function Shz10PerFuhyo52Kani(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal ds As DataSet) As DataSet

    ' Without the 5-2 table there is nothing to fill, so the input comes back unchanged. The
    ' other tables are not checked: a missing one gives a null table, and an empty one makes
    ' Rows(0) throw.
    If Not ds.Tables.Contains("T_Shz10PerFhyo5_2Kani") Then
        Return ds
    End If

    Dim dtT_ShzBase As DataTable = ds.Tables("T_ShzBase")
    ' Only row 0 of each table is read; any further rows are ignored.
    Dim rowT_ShzBase As DataRow = dtT_ShzBase.Rows(0)

    '-- テーブルを取得 --
    Dim rowT_Shz10PerFhyo5_2Kani_current As DataRow = ds.Tables("T_Shz10PerFhyo5_2Kani").Rows(0)
    ' This row supplies the two switches used throughout, JigyobunruiKbn and HojinKojinKbn.
    Dim rowM_CmmKomonsakiInfo As DataRow = ds.Tables("M_CmmKomonsakiInfo").Rows(0)

    ' The 4_2 row is written as well as read, because its base lines are truncated and summed
    ' below.
    Dim rowT_Shz10PerFhyo4_2Kani As DataRow = ds.Tables("T_Shz10PerFhyo4_2Kani").Rows(0)
    ' The 5-1 row is only read. It supplies the D and E amounts, the type shares 7F-12F, 6F
    ' and the 37F formula code.
    Dim rowT_Shz10PerFhyo5_1Kani As DataRow = ds.Tables("T_Shz10PerFhyo5_1Kani").Rows(0)

    ' Every .Item in this block refers to the 5-2 row taken above.
    With rowT_Shz10PerFhyo5_2Kani_current

        ' When JigyobunruiKbn is off, every per-type input and every Kbn override flag for item 6
        ' and items 14-37 is cleared first. The flag-guarded resets that follow then zero all of
        ' those amounts, so no stored override survives. On this path the only result items filled
        ' are 5A-5X. Traced to the end, 37A-37C and 37X come out zero on this path, because items
        ' 20-36 in every column are zero when the final selects read them.
        If ShzNullReplace.NBool(rowM_CmmKomonsakiInfo("JigyobunruiKbn")) = False Then
            ' Clearing 6AKbn here is what lets the guarded reset further down zero 6A. On this
            ' path 6A is never rebuilt, because the 7A-12A sum runs only when JigyobunruiKbn is
            ' on.
            .Item("Fhyo5_2Kingaku6AKbn") = False
            .Item("Fhyo5_2Kingaku6BKbn") = False
            .Item("Fhyo5_2Kingaku6CKbn") = False
            ' The per-type amounts 7-12 on this row are zeroed, but the matching D and E amounts
            ' on the 5-1 row are not touched. So the active-type count worked out later can still
            ' be above zero, but that count is used only inside branches that need JigyobunruiKbn
            ' on.
            .Item("Fhyo5_2Kingaku7A") = Decimal.Zero
            .Item("Fhyo5_2Kingaku7B") = Decimal.Zero
            .Item("Fhyo5_2Kingaku7C") = Decimal.Zero
            .Item("Fhyo5_2Kingaku8A") = Decimal.Zero
            .Item("Fhyo5_2Kingaku8B") = Decimal.Zero
            .Item("Fhyo5_2Kingaku8C") = Decimal.Zero
            ' With 7A-12C zero on this path, the six active-type flags set further down depend
            ' only on the D and E amounts of the 5-1 row.
            .Item("Fhyo5_2Kingaku9A") = Decimal.Zero
            .Item("Fhyo5_2Kingaku9B") = Decimal.Zero
            .Item("Fhyo5_2Kingaku9C") = Decimal.Zero
            .Item("Fhyo5_2Kingaku10A") = Decimal.Zero
            .Item("Fhyo5_2Kingaku10B") = Decimal.Zero
            .Item("Fhyo5_2Kingaku10C") = Decimal.Zero
            .Item("Fhyo5_2Kingaku11A") = Decimal.Zero
            .Item("Fhyo5_2Kingaku11B") = Decimal.Zero
            .Item("Fhyo5_2Kingaku11C") = Decimal.Zero
            .Item("Fhyo5_2Kingaku12A") = Decimal.Zero
            .Item("Fhyo5_2Kingaku12B") = Decimal.Zero
            .Item("Fhyo5_2Kingaku12C") = Decimal.Zero
            ' With the 14-19 flags cleared, the guarded resets below zero 14A-19C and nothing on
            ' this path rebuilds them. 13A-13C also stay at the zero set further down, since they
            ' are summed only on the per-type path.
            .Item("Fhyo5_2Kingaku14AKbn") = False
            .Item("Fhyo5_2Kingaku14BKbn") = False
            .Item("Fhyo5_2Kingaku14CKbn") = False
            .Item("Fhyo5_2Kingaku15AKbn") = False
            .Item("Fhyo5_2Kingaku15BKbn") = False
            .Item("Fhyo5_2Kingaku15CKbn") = False
            .Item("Fhyo5_2Kingaku16AKbn") = False
            .Item("Fhyo5_2Kingaku16BKbn") = False
            .Item("Fhyo5_2Kingaku16CKbn") = False
            .Item("Fhyo5_2Kingaku17AKbn") = False
            .Item("Fhyo5_2Kingaku17BKbn") = False
            .Item("Fhyo5_2Kingaku17CKbn") = False
            .Item("Fhyo5_2Kingaku18AKbn") = False
            .Item("Fhyo5_2Kingaku18BKbn") = False
            .Item("Fhyo5_2Kingaku18CKbn") = False
            .Item("Fhyo5_2Kingaku19AKbn") = False
            .Item("Fhyo5_2Kingaku19BKbn") = False
            .Item("Fhyo5_2Kingaku19CKbn") = False
            ' The 20-36 flags are cleared as well, so the guarded resets below drop any stored
            ' figure for those items. The later 37A-37C selects can then only pick up zeros,
            ' whichever formula code 5-1 supplies.
            .Item("Fhyo5_2Kingaku20AKbn") = False
            .Item("Fhyo5_2Kingaku20BKbn") = False
            .Item("Fhyo5_2Kingaku20CKbn") = False
            .Item("Fhyo5_2Kingaku21AKbn") = False
            .Item("Fhyo5_2Kingaku21BKbn") = False
            .Item("Fhyo5_2Kingaku21CKbn") = False
            .Item("Fhyo5_2Kingaku22AKbn") = False
            .Item("Fhyo5_2Kingaku22BKbn") = False
            .Item("Fhyo5_2Kingaku22CKbn") = False
            .Item("Fhyo5_2Kingaku23AKbn") = False
            .Item("Fhyo5_2Kingaku23BKbn") = False
            .Item("Fhyo5_2Kingaku23CKbn") = False
            .Item("Fhyo5_2Kingaku24AKbn") = False
            .Item("Fhyo5_2Kingaku24BKbn") = False
            .Item("Fhyo5_2Kingaku24CKbn") = False
            .Item("Fhyo5_2Kingaku25AKbn") = False
            .Item("Fhyo5_2Kingaku25BKbn") = False
            .Item("Fhyo5_2Kingaku25CKbn") = False
            .Item("Fhyo5_2Kingaku26AKbn") = False
            .Item("Fhyo5_2Kingaku26BKbn") = False
            .Item("Fhyo5_2Kingaku26CKbn") = False
            .Item("Fhyo5_2Kingaku27AKbn") = False
            .Item("Fhyo5_2Kingaku27BKbn") = False
            .Item("Fhyo5_2Kingaku27CKbn") = False
            .Item("Fhyo5_2Kingaku28AKbn") = False
            .Item("Fhyo5_2Kingaku28BKbn") = False
            .Item("Fhyo5_2Kingaku28CKbn") = False
            .Item("Fhyo5_2Kingaku29AKbn") = False
            .Item("Fhyo5_2Kingaku29BKbn") = False
            .Item("Fhyo5_2Kingaku29CKbn") = False
            .Item("Fhyo5_2Kingaku30AKbn") = False
            .Item("Fhyo5_2Kingaku30BKbn") = False
            .Item("Fhyo5_2Kingaku30CKbn") = False
            .Item("Fhyo5_2Kingaku31AKbn") = False
            .Item("Fhyo5_2Kingaku31BKbn") = False
            .Item("Fhyo5_2Kingaku31CKbn") = False
            .Item("Fhyo5_2Kingaku32AKbn") = False
            .Item("Fhyo5_2Kingaku32BKbn") = False
            .Item("Fhyo5_2Kingaku32CKbn") = False
            .Item("Fhyo5_2Kingaku33AKbn") = False
            .Item("Fhyo5_2Kingaku33BKbn") = False
            .Item("Fhyo5_2Kingaku33CKbn") = False
            .Item("Fhyo5_2Kingaku34AKbn") = False
            .Item("Fhyo5_2Kingaku34BKbn") = False
            .Item("Fhyo5_2Kingaku34CKbn") = False
            .Item("Fhyo5_2Kingaku35AKbn") = False
            .Item("Fhyo5_2Kingaku35BKbn") = False
            .Item("Fhyo5_2Kingaku35CKbn") = False
            .Item("Fhyo5_2Kingaku36AKbn") = False
            .Item("Fhyo5_2Kingaku36BKbn") = False
            .Item("Fhyo5_2Kingaku36CKbn") = False
            ' Clearing the 37 flags lets the resets below null the 37A-37C formula codes and zero
            ' 37A-37C. It also means the final selects are free to write those three columns on
            ' this path whenever the code matches.
            .Item("Fhyo5_2Keisanshiki37AKbn") = False
            .Item("Fhyo5_2Kingaku37AKbn") = False
            .Item("Fhyo5_2Keisanshiki37BKbn") = False
            .Item("Fhyo5_2Kingaku37BKbn") = False
            .Item("Fhyo5_2Keisanshiki37CKbn") = False
            .Item("Fhyo5_2Kingaku37CKbn") = False
            .Item("Fhyo5_2Keisanshiki37XKbn") = False
        End If

        ' These fields have no Kbn flag. They are reset on every run so that a branch skipped
        ' below leaves zero or null instead of a result from an earlier run. 13A-13C and
        ' 14X-19X are only rebuilt when JigyobunruiKbn is on.
        .Item("Fhyo5_2Kingaku5A") = Decimal.Zero
        ' 5A-5C are filled only by the single-type branch when JigyobunruiKbn is off, and 5X is
        ' summed only on that same branch. With JigyobunruiKbn on they keep this zero.
        .Item("Fhyo5_2Kingaku5B") = Decimal.Zero
        .Item("Fhyo5_2Kingaku5C") = Decimal.Zero
        .Item("Fhyo5_2Kingaku5X") = Decimal.Zero
        ' 6X and the per-type totals 7X-12X are recomputed only on the per-type path. Resetting
        ' them keeps a total from an earlier per-type run from surviving a run with JigyobunruiKbn
        ' off.
        .Item("Fhyo5_2Kingaku6X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku7X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku8X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku9X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku10X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku11X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku12X") = Decimal.Zero
        ' 13A, 13B and 13C are the divisors of the weighted 20A-20C formulas. Each is the sum of
        ' its column's items 14-19 with negative values counted as zero.
        .Item("Fhyo5_2Kingaku13A") = Decimal.Zero
        .Item("Fhyo5_2Kingaku13B") = Decimal.Zero
        .Item("Fhyo5_2Kingaku13C") = Decimal.Zero
        ' 13X is the divisor of the 20X formula on the blnAllDeduct path. It stays at this zero
        ' when JigyobunruiKbn is off, where 20X is not worked out at all.
        .Item("Fhyo5_2Kingaku13X") = Decimal.Zero
        ' 14X-19X are summed from the A-C columns on the per-type path. Inside 13X and the 20X
        ' formula each of them is then clamped at zero as a whole.
        .Item("Fhyo5_2Kingaku14X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku15X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku16X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku17X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku18X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku19X") = Decimal.Zero
        ' 20X is rebuilt on the per-type path in one of two ways, chosen by blnAllDeduct. It is
        ' either the weighted share of 4X or the plain sum 20A + 20B + 20C.
        .Item("Fhyo5_2Kingaku20X") = Decimal.Zero
        ' The Minashi fields are cleared to null, not zero. 21XMinashi is given a value again
        ' only in the 75% step near the end, and this method's own code never sets the A-C
        ' ones again.
        .Item("Fhyo5_2Kingaku21AMinashi") = DBNull.Value
        .Item("Fhyo5_2Kingaku21BMinashi") = DBNull.Value
        .Item("Fhyo5_2Kingaku21CMinashi") = DBNull.Value
        .Item("Fhyo5_2Kingaku21XMinashi") = DBNull.Value
        ' 21X is reset because, on the blnAllDeduct path, it is rewritten only when at least two
        ' business types are active. Otherwise it keeps this zero.
        .Item("Fhyo5_2Kingaku21X") = Decimal.Zero
        ' These resets matter because, when blnAllDeduct is set, the final 37X select reads
        ' 22X-36X directly. A stale total would otherwise pass straight into 37X.
        .Item("Fhyo5_2Kingaku22X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku23X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku24X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku25X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku26X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku27X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku28X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku29X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku30X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku31X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku32X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku33X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku34X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku35X") = Decimal.Zero
        .Item("Fhyo5_2Kingaku36X") = Decimal.Zero

        ' 6A-6C are zeroed only when their override flag is off. With JigyobunruiKbn on and the
        ' flag off, 6A is rebuilt from 7A-12A below anyway. So this reset mainly decides the value
        ' left when JigyobunruiKbn is off.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6AKbn")) = False Then
            .Item("Fhyo5_2Kingaku6A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6BKbn")) = False Then
            .Item("Fhyo5_2Kingaku6B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6CKbn")) = False Then
            .Item("Fhyo5_2Kingaku6C") = Decimal.Zero
        End If

        ' Items 14-19 follow the same rule. A set flag keeps the stored amount, and a cleared one
        ' zeroes it here. On the per-type path the rate step below then rebuilds the amount from
        ' the matching item 7-12.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14AKbn")) = False Then
            .Item("Fhyo5_2Kingaku14A") = Decimal.Zero
        End If
        ' Example: with 14BKbn set and a stored 14B of 500, 14B stays 500 and the 4% step below is
        ' skipped for it. 14X still adds that 500 into its total.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14BKbn")) = False Then
            .Item("Fhyo5_2Kingaku14B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14CKbn")) = False Then
            .Item("Fhyo5_2Kingaku14C") = Decimal.Zero
        End If

        ' 15A-15C are rebuilt later from 8A-8C at their column rates, when their flag is off and
        ' JigyobunruiKbn is on.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15AKbn")) = False Then
            .Item("Fhyo5_2Kingaku15A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15BKbn")) = False Then
            .Item("Fhyo5_2Kingaku15B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15CKbn")) = False Then
            .Item("Fhyo5_2Kingaku15C") = Decimal.Zero
        End If

        ' 16A-16C are rebuilt later from 9A-9C in the same way.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16AKbn")) = False Then
            .Item("Fhyo5_2Kingaku16A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16BKbn")) = False Then
            .Item("Fhyo5_2Kingaku16B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16CKbn")) = False Then
            .Item("Fhyo5_2Kingaku16C") = Decimal.Zero
        End If

        ' 17A-17C are rebuilt later from 10A-10C.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17AKbn")) = False Then
            .Item("Fhyo5_2Kingaku17A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17BKbn")) = False Then
            .Item("Fhyo5_2Kingaku17B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17CKbn")) = False Then
            .Item("Fhyo5_2Kingaku17C") = Decimal.Zero
        End If

        ' 18A-18C are rebuilt later from 11A-11C.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18AKbn")) = False Then
            .Item("Fhyo5_2Kingaku18A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18BKbn")) = False Then
            .Item("Fhyo5_2Kingaku18B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18CKbn")) = False Then
            .Item("Fhyo5_2Kingaku18C") = Decimal.Zero
        End If

        ' 19A-19C are rebuilt later from 12A-12C. They carry the lowest weight, 0.4, in the 20
        ' formulas.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19AKbn")) = False Then
            .Item("Fhyo5_2Kingaku19A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19BKbn")) = False Then
            .Item("Fhyo5_2Kingaku19B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19CKbn")) = False Then
            .Item("Fhyo5_2Kingaku19C") = Decimal.Zero
        End If

        ' On the per-type path 20A is rewritten whenever its flag is off: as the weighted share,
        ' as zero for a zero 13A, or as zero after an overflow. So this reset only stands when
        ' JigyobunruiKbn is off.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20AKbn")) = False Then
            .Item("Fhyo5_2Kingaku20A") = Decimal.Zero
        End If
        ' With 20BKbn set, 20B keeps its stored value. The whole weighted formula for column B
        ' then never runs, because it sits inside the same flag test.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20BKbn")) = False Then
            .Item("Fhyo5_2Kingaku20B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20CKbn")) = False Then
            .Item("Fhyo5_2Kingaku20C") = Decimal.Zero
        End If

        ' A zero here also keeps 21A from counting in the Minashi test near the end. That test
        ' stores the type text only if 21A, 21B or 21C is positive.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21AKbn")) = False Then
            .Item("Fhyo5_2Kingaku21A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21BKbn")) = False Then
            .Item("Fhyo5_2Kingaku21B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21CKbn")) = False Then
            .Item("Fhyo5_2Kingaku21C") = Decimal.Zero
        End If

        ' As far as this method's own code goes, 22A-36C get no value after these resets. Each of
        ' them ends either as zero or as the stored figure its flag keeps.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22AKbn")) = False Then
            .Item("Fhyo5_2Kingaku22A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22BKbn")) = False Then
            .Item("Fhyo5_2Kingaku22B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku22CKbn")) = False Then
            .Item("Fhyo5_2Kingaku22C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23AKbn")) = False Then
            .Item("Fhyo5_2Kingaku23A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23BKbn")) = False Then
            .Item("Fhyo5_2Kingaku23B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku23CKbn")) = False Then
            .Item("Fhyo5_2Kingaku23C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24AKbn")) = False Then
            .Item("Fhyo5_2Kingaku24A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24BKbn")) = False Then
            .Item("Fhyo5_2Kingaku24B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku24CKbn")) = False Then
            .Item("Fhyo5_2Kingaku24C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25AKbn")) = False Then
            .Item("Fhyo5_2Kingaku25A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25BKbn")) = False Then
            .Item("Fhyo5_2Kingaku25B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku25CKbn")) = False Then
            .Item("Fhyo5_2Kingaku25C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26AKbn")) = False Then
            .Item("Fhyo5_2Kingaku26A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26BKbn")) = False Then
            .Item("Fhyo5_2Kingaku26B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku26CKbn")) = False Then
            .Item("Fhyo5_2Kingaku26C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27AKbn")) = False Then
            .Item("Fhyo5_2Kingaku27A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27BKbn")) = False Then
            .Item("Fhyo5_2Kingaku27B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku27CKbn")) = False Then
            .Item("Fhyo5_2Kingaku27C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28AKbn")) = False Then
            .Item("Fhyo5_2Kingaku28A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28BKbn")) = False Then
            .Item("Fhyo5_2Kingaku28B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku28CKbn")) = False Then
            .Item("Fhyo5_2Kingaku28C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29AKbn")) = False Then
            .Item("Fhyo5_2Kingaku29A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29BKbn")) = False Then
            .Item("Fhyo5_2Kingaku29B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku29CKbn")) = False Then
            .Item("Fhyo5_2Kingaku29C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30AKbn")) = False Then
            .Item("Fhyo5_2Kingaku30A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30BKbn")) = False Then
            .Item("Fhyo5_2Kingaku30B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku30CKbn")) = False Then
            .Item("Fhyo5_2Kingaku30C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku31AKbn")) = False Then
            .Item("Fhyo5_2Kingaku31A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku31BKbn")) = False Then
            .Item("Fhyo5_2Kingaku31B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku31CKbn")) = False Then
            .Item("Fhyo5_2Kingaku31C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku32AKbn")) = False Then
            .Item("Fhyo5_2Kingaku32A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku32BKbn")) = False Then
            .Item("Fhyo5_2Kingaku32B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku32CKbn")) = False Then
            .Item("Fhyo5_2Kingaku32C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku33AKbn")) = False Then
            .Item("Fhyo5_2Kingaku33A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku33BKbn")) = False Then
            .Item("Fhyo5_2Kingaku33B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku33CKbn")) = False Then
            .Item("Fhyo5_2Kingaku33C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku34AKbn")) = False Then
            .Item("Fhyo5_2Kingaku34A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku34BKbn")) = False Then
            .Item("Fhyo5_2Kingaku34B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku34CKbn")) = False Then
            .Item("Fhyo5_2Kingaku34C") = Decimal.Zero
        End If

        ' Items 35 and 36 are the last two that the 37 selects can name. A formula code above "36"
        ' matches no case.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku35AKbn")) = False Then
            .Item("Fhyo5_2Kingaku35A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku35BKbn")) = False Then
            .Item("Fhyo5_2Kingaku35B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku35CKbn")) = False Then
            .Item("Fhyo5_2Kingaku35C") = Decimal.Zero
        End If

        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku36AKbn")) = False Then
            .Item("Fhyo5_2Kingaku36A") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku36BKbn")) = False Then
            .Item("Fhyo5_2Kingaku36B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku36CKbn")) = False Then
            .Item("Fhyo5_2Kingaku36C") = Decimal.Zero
        End If

        ' These fields hold a formula code, not an amount, so they are cleared to null instead
        ' of zero.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki37AKbn")) = False Then
            ' A cleared 37A code field ends as null, because no later step in this method writes
            ' the A-C formula codes.
            .Item("Fhyo5_2Keisanshiki37A") = DBNull.Value
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki37BKbn")) = False Then
            .Item("Fhyo5_2Keisanshiki37B") = DBNull.Value
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki37CKbn")) = False Then
            .Item("Fhyo5_2Keisanshiki37C") = DBNull.Value
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Keisanshiki37XKbn")) = False Then
            .Item("Fhyo5_2Keisanshiki37X") = DBNull.Value
        End If
        ' 37A is zeroed here so that a formula code matching no case in the final select leaves
        ' zero, not a result from an earlier run.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37AKbn")) = False Then
            .Item("Fhyo5_2Kingaku37A") = Decimal.Zero
        End If
        ' 37B follows the same rule as 37A: it is zero unless kept by its flag, and the B select
        ' at the end may then overwrite it.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37BKbn")) = False Then
            .Item("Fhyo5_2Kingaku37B") = Decimal.Zero
        End If
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37CKbn")) = False Then
            .Item("Fhyo5_2Kingaku37C") = Decimal.Zero
        End If
        ' 37X has no flag; it is always rebuilt at the end, either from the chosen X line or
        ' from 37A-37C.
        .Item("Fhyo5_2Kingaku37X") = Decimal.Zero

        '-- *********************************
        '-- **  消費税計算処理 1)(1)～(3) 課税売上げにかかる消費税額の計算の基礎となった消費税額の計算
        '-- *********************************

        '--  直前の課税期間の確定申告書(様式第4号（二）(小規模事業者に係る税額の計算の特例の適用を受ける事業者用）付表１)で計算した
        '--  ３％適用分の消費税額、４％適用分の消費税額、６．３％適用分の消費税額

        '-- 消費税額計算の転記】 ※旧法ロジックで計算
        If ShzNullReplace.NBool(rowM_CmmKomonsakiInfo("HojinKojinKbn")) = True Then

            ' The sales figure is copied into the 6.3% prior-period subtotal only when
            ' HojinKojinKbn is true, this table is present, and ShinkokushoYoshikiKbn compares
            ' as a string below "6".
            If ds.Tables.Contains("T_Shz10PerKazeiUriage") Then
                ' The comparison is between strings, so it goes character by character. "5" passes
                ' and "6" does not, while "10" also passes because "1" sorts before "6".
                If ShzNullReplace.NStr(rowT_ShzBase("ShinkokushoYoshikiKbn"), False) < "6" Then

                    '--　前課税期間の売上げに係る消費税額の計算
                    If ShzNullReplace.NBool(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1_1CKbn")) = False Then
                        ' Row 0 of T_Shz10PerKazeiUriage is used. A set 1_1CKbn keeps the
                        ' stored subtotal instead.
                        rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1_1C") = ShzNullReplace.NDec(ds.Tables("T_Shz10PerKazeiUriage").Rows(0)("KazeiUriageKingaku11"), False)
                    End If

                End If


            End If

        End If

        '--  3％適用、 課税売上げにかかる消費税額(③＋⑤)
        rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1_1X") = _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1_1A"), False) + _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1_1B"), False) + _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1_1C"), False)

        '1)(1)  3％適用分の消費税額
        If ShzNullReplace.NBool(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1AKbn")) = False Then
            ' With 1AKbn off, 1A is taken from the 1_1A subtotal and rounded down at -3 digits,
            ' e.g. 1,234,567 to 1,234,000. With the flag on, the stored 1A is kept but put through
            ' the same rounding.
            rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1A") = Math.RoundDown( _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1_1A"), False), -3)
        Else
            ' Re-rounding the stored value means an override entered with lower digits is still
            ' cut back on each run. A second run of the method then leaves 1A unchanged.
            rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1A") = Math.RoundDown( _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1A"), False), -3)
        End If

        '1)(1)  4％適用分の消費税額
        If ShzNullReplace.NBool(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1BKbn")) = False Then
            ' The 4% base follows the same pattern as 1A, from the 1_1B subtotal.
            rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1B") = Math.RoundDown( _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1_1B"), False), -3)
        Else
            rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1B") = Math.RoundDown( _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1B"), False), -3)
        End If

        '1)(1)  6.3％適用分の消費税額
        If ShzNullReplace.NBool(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1CKbn")) = False Then
            ' 1C draws on 1_1C, which may have just been overwritten from the sales table above.
            ' That copy must therefore run before this step.
            rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1C") = Math.RoundDown( _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1_1C"), False), -3)
        Else
            rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1C") = Math.RoundDown( _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1C"), False), -3)
        End If

        '1)(1)  合計
        rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1X") = _
                ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1A"), False) + _
                ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1B"), False) + _
                ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1C"), False)

        '-- *********************************
        '-- 控除対象仕入税額の計算の基礎となった消費税額の計算
        '-- *********************************

        '１)(1)  3％適用分の消費税額
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku1AKbn")) = False Then
            ' The 5-2 item 1A reads the 4_2 item 1A that was just rounded above, so these steps
            ' must stay after the 4_2 block. Example: 1,234,000 * 3 / 100 = 37,020.
            .Item("Fhyo5_2Kingaku1A") = _
                Math.RoundDown(ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1A"), False) * 3 / 100, 0)
        End If

        '１)(1)  4％適用分の消費税額
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku1BKbn")) = False Then
            ' Same as the 3% line, at 4%: 1,234,000 * 4 / 100 = 49,360.
            .Item("Fhyo5_2Kingaku1B") = _
                Math.RoundDown(ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1B"), False) * 4 / 100, 0)
        End If

        '１)(1)  6.3％適用分の消費税額
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku1CKbn")) = False Then
            ' The D suffix keeps 6.3 a Decimal; a bare 6.3 is a Double and would turn the
            ' product into binary floating point. Example: 1,234,000 * 6.3 / 100 = 77,742.
            .Item("Fhyo5_2Kingaku1C") = _
                Math.RoundDown(ShzNullReplace.NDec(rowT_Shz10PerFhyo4_2Kani.Item("Fhyo4_2Kingaku1C"), False) * 6.3D / 100, 0)
        End If

        '１)(1)  合計
        .Item("Fhyo5_2Kingaku1X") = _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1A"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1B"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1C"), False)

        '１)(2)  3％適用分の売上げに返品を行っている場合、その金額
        'nop

        '１)(2)  4％適用分の売上げに返品を行っている場合、その金額
        'nop

        '１)(2)  6.3％適用分の売上げに返品を行っている場合、その金額
        'nop

        '１)(2)  合計
        .Item("Fhyo5_2Kingaku2X") = _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2A"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2B"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2C"), False)

        '１)(3)  3％適用分の貸倒れに係る消費税額
        'nop

        '１）(3)  4％適用分の貸倒れに係る消費税額
        'nop

        '１）(3)  6.3％適用分の貸倒れに係る消費税額
        'nop

        '１）(3)  合計
        .Item("Fhyo5_2Kingaku3X") = _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3A"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3B"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3C"), False)

        '-- *********************************
        '-- 控除対象仕入税額の計算の基礎となる金額の計算
        '-- *********************************

        '2)(1)  3％適用分の売上げ等の対価の額から返還等対価に係る税額（1）を控除した残額
        .Item("Fhyo5_2Kingaku4A") = _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1A"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2A"), False) - _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3A"), False)
        ' 4A is floored at zero when 3A is larger than 1A + 2A. The unclamped value is worked
        ' out again in the blnAllDeduct test below.
        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4A"), False) < Decimal.Zero Then
            ' Example: 1A = 100, 2A = 0, 3A = 150 gives -50, which is stored as 0. The clamped 4A
            ' is what the single-type helper and the 20A and 21A formulas later use.
            .Item("Fhyo5_2Kingaku4A") = Decimal.Zero
        End If

        '2)(1)  4％適用分の売上げ等の対価の額から返還等対価に係る税額（1）を控除した残額
        .Item("Fhyo5_2Kingaku4B") = _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1B"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2B"), False) - _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3B"), False)
        ' Same floor at zero as 4A, for the 4% column.
        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4B"), False) < Decimal.Zero Then
            .Item("Fhyo5_2Kingaku4B") = Decimal.Zero
        End If

        '2)(1)  6.3％適用分の売上げ等の対価の額から返還等対価に係る税額（1）を控除した残額
        .Item("Fhyo5_2Kingaku4C") = _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1C"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2C"), False) - _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3C"), False)
        ' Same floor at zero as 4A, for the 6.3% column.
        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4C"), False) < Decimal.Zero Then
            .Item("Fhyo5_2Kingaku4C") = Decimal.Zero
        End If

        '2)(1)  合計
        .Item("Fhyo5_2Kingaku4X") = _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1X"), False) + _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2X"), False) - _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3X"), False)
        ' 4X is built from the X totals, not from the clamped 4A-4C, so a negative column
        ' still lowers it. Example: 1A = 100, 3A = 150, 1B = 200 give 4A = 0 and 4B = 200, but
        ' 4X = 300 - 150 = 150.
        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4X"), False) < Decimal.Zero Then
            ' 4X is the base that 20X and 21X are worked out from on the blnAllDeduct path. On the
            ' other path it is not used again in this method.
            .Item("Fhyo5_2Kingaku4X") = Decimal.Zero
        End If

        '-- *********************************
        '-- 控除対象仕入税額の計算（全額控除）
        '-- *********************************
        Dim blnAllDeduct As Boolean

        ' blnAllDeduct ends True when any of 2A-2C or the 5-1 fields 2D and 2E is non-zero, or
        ' when any column's 1 + 2 - 3 is negative. That sum is worked out again here, not read
        ' from 4A-4C, because those were already clamped to zero above and would hide a
        ' negative. When all of that passes and JigyobunruiKbn is on, the flag is True only if
        ' some per-type amount 7-12 is negative (A-C here, D-E on 5-1). When JigyobunruiKbn is
        ' off it is False. The flag then decides whether the X column is worked out from X
        ' totals or summed from A-C, and how 37X is filled.
        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2A"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2B"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2C"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku2D"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku2E"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1A"), False) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2A"), False) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3A"), False) >= Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1B"), False) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2B"), False) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3B"), False) >= Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku1C"), False) + ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku2C"), False) - ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku3C"), False) >= Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku1X"), False) + ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku2X"), False) - ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku3X"), False) >= Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku1D"), False) + ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku2D"), False) - ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku3D"), False) >= Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku1E"), False) + ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku2E"), False) - ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku3E"), False) >= Decimal.Zero Then

            ' The per-type sign test below applies only when JigyobunruiKbn is on.
            If ShzNullReplace.NBool(rowM_CmmKomonsakiInfo("JigyobunruiKbn")) = True Then
                ' With no negative per-type amount on either schedule the flag stays False;
                ' any negative one sends the X column to the X-total path.
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12A"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12B"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12C"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku7D"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku7E"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku8D"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku8E"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku9D"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku9E"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku10D"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku10E"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku11D"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku11E"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku12D"), False) >= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku12E"), False) >= Decimal.Zero Then
                    ' Every sign test passed, so the X column is later summed from the A-C columns
                    ' and 37X becomes 37A + 37B + 37C.
                    blnAllDeduct = False
                Else
                    ' A negative per-type amount on either schedule sends the X column to the
                    ' formula path. There 20X and 21X are worked out from 4X, and 37X takes the X
                    ' item named by the formula code.
                    blnAllDeduct = True
                End If
            Else
                ' With JigyobunruiKbn off the per-type amounts were zeroed above, so the flag
                ' is False.
                blnAllDeduct = False
            End If
        Else
            ' Reached when a 2 line is non-zero or any column's 1 + 2 - 3 is negative.
            blnAllDeduct = True
        End If

        '-- *********************************
        '--　計算式による場合(控除対象仕不税額の計算の基礎となる金額の計算)
        '-- *********************************
        If ShzNullReplace.NBool(rowM_CmmKomonsakiInfo("JigyobunruiKbn")) = True Then
            '３）(1)  3％適用分の課税仕入れ等の税額の合計額
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6AKbn")) = False Then
                ' 6A is the sum of the six per-type amounts 7A-12A, unless 6AKbn keeps a
                ' stored value.
                .Item("Fhyo5_2Kingaku6A") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12A"), False)
            End If
            '３）(1)  4％適用分の課税仕入れ等の税額の合計額
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6BKbn")) = False Then
                ' Same sum as 6A, for column B.
                .Item("Fhyo5_2Kingaku6B") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12B"), False)
            End If
            '３）(1)  6.3％適用分の課税仕入れ等の税額の合計額
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku6CKbn")) = False Then
                ' Same sum as 6A, for column C.
                .Item("Fhyo5_2Kingaku6C") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12C"), False)
            End If
            '３）(1)  合計
            .Item("Fhyo5_2Kingaku6X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku6C"), False)

            '３）(2)  3％適用分の課税仕入れ等の税額の合計額
            .Item("Fhyo5_2Kingaku7X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C"), False)
            '３）(2)  4％適用分の課税仕入れ等の税額の合計額
            .Item("Fhyo5_2Kingaku8X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C"), False)
            '３）(2)  6.3％適用分の課税仕入れ等の税額の合計額
            .Item("Fhyo5_2Kingaku9X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C"), False)
            '３）(2)  3％適用分の特定課税仕入れにかかる支払い対価の額の合計額
            .Item("Fhyo5_2Kingaku10X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C"), False)
            '３）(2)  4％適用分の特定課税仕入れにかかる支払い対価の額の合計額
            .Item("Fhyo5_2Kingaku11X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C"), False)
            '３）(2)  6.3％適用分の特定課税仕入れにかかる支払い対価の額の合計額
            .Item("Fhyo5_2Kingaku12X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12C"), False)

            '３）(3)  3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14AKbn")) = False Then
                ' Each of items 14-19 is the tax on the matching item 7-12 at the column's rate:
                ' 3% here, 4% for B and 6.3% for C. Example: 7A = 50,000 gives 1,500. A negative
                ' 7A gives a negative 14A, which 13A and the 20A formula then count as zero.
                .Item("Fhyo5_2Kingaku14A") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A"), False) * 3 / 100, 0)
            End If
            '３）(3)  4％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14BKbn")) = False Then
                ' Example: 7B = 50,000 gives 50,000 * 4 / 100 = 2,000.
                .Item("Fhyo5_2Kingaku14B") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B"), False) * 4 / 100, 0)
            End If
            '３）(3)  6.3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku14CKbn")) = False Then
                ' Example: 7C = 10,000 gives 10,000 * 6.3 / 100 = 630.
                .Item("Fhyo5_2Kingaku14C") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C"), False) * 6.3D / 100, 0)
            End If
            '３）(3)  合計
            .Item("Fhyo5_2Kingaku14X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14C"), False)

            '３）(4)  3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15AKbn")) = False Then
                ' Item 15 comes from item 8 the same way, e.g. 8A = 20,000 gives 600.
                .Item("Fhyo5_2Kingaku15A") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A"), False) * 3 / 100, 0)
            End If
            '３）(4)  4％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15BKbn")) = False Then
                .Item("Fhyo5_2Kingaku15B") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B"), False) * 4 / 100, 0)
            End If
            '３）(4)  6.3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku15CKbn")) = False Then
                .Item("Fhyo5_2Kingaku15C") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C"), False) * 6.3D / 100, 0)
            End If
            '３）(4)  合計
            .Item("Fhyo5_2Kingaku15X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15C"), False)

            '３）(5)  3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16AKbn")) = False Then
                ' In the same way, item 16 comes from item 9, 17 from 10, 18 from 11 and 19 from
                ' 12, each at its column's rate.
                .Item("Fhyo5_2Kingaku16A") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A"), False) * 3 / 100, 0)
            End If
            '３）(5)  4％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16BKbn")) = False Then
                .Item("Fhyo5_2Kingaku16B") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B"), False) * 4 / 100, 0)
            End If
            '３）(5)  6.3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku16CKbn")) = False Then
                .Item("Fhyo5_2Kingaku16C") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C"), False) * 6.3D / 100, 0)
            End If
            '３）(5)  合計
            .Item("Fhyo5_2Kingaku16X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16C"), False)

            '３）(6)  3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17AKbn")) = False Then
                ' Example: 10A = 12,345 gives 370.35 before RoundDown at 0 digits is applied.
                .Item("Fhyo5_2Kingaku17A") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A"), False) * 3 / 100, 0)
            End If
            '３）(6)  4％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17BKbn")) = False Then
                .Item("Fhyo5_2Kingaku17B") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B"), False) * 4 / 100, 0)
            End If
            '３）(6)  6.3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku17CKbn")) = False Then
                .Item("Fhyo5_2Kingaku17C") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C"), False) * 6.3D / 100, 0)
            End If
            '３）(6)  合計
            .Item("Fhyo5_2Kingaku17X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17C"), False)

            '３）(7)  3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18AKbn")) = False Then
                .Item("Fhyo5_2Kingaku18A") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A"), False) * 3 / 100, 0)
            End If
            '３）(7)  4％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18BKbn")) = False Then
                .Item("Fhyo5_2Kingaku18B") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B"), False) * 4 / 100, 0)
            End If
            '３）(7)  6.3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku18CKbn")) = False Then
                .Item("Fhyo5_2Kingaku18C") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C"), False) * 6.3D / 100, 0)
            End If
            '３）(7)  合計
            .Item("Fhyo5_2Kingaku18X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18C"), False)

            '３）(8)  3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19AKbn")) = False Then
                .Item("Fhyo5_2Kingaku19A") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12A"), False) * 3 / 100, 0)
            End If
            '３）(8)  4％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19BKbn")) = False Then
                .Item("Fhyo5_2Kingaku19B") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12B"), False) * 4 / 100, 0)
            End If
            '３）(8)  6.3％適用分
            If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku19CKbn")) = False Then
                .Item("Fhyo5_2Kingaku19C") = _
                    Math.RoundDown(ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12C"), False) * 6.3D / 100, 0)
            End If
            '３）(8)  合計
            .Item("Fhyo5_2Kingaku19X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19C"), False)

            '３）(9)  3％適用分
            .Item("Fhyo5_2Kingaku13A") = _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14A"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15A"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16A"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17A"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18A"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19A"), False))

            '３）(9)  4％適用分
            .Item("Fhyo5_2Kingaku13B") = _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14B"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15B"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16B"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17B"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18B"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19B"), False))

            '３）(9)  6.3％適用分
            .Item("Fhyo5_2Kingaku13C") = _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14C"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15C"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16C"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17C"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18C"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19C"), False))

            '３）(9)  合計
            .Item("Fhyo5_2Kingaku13X") = _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14X"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15X"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16X"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17X"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18X"), False)) + _
                System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19X"), False))
        Else
            '２）(2)  単一事業の場合　④ × みなし仕入率（円未満切捨て）
            .Item("Fhyo5_2Kingaku5A") = CalcKingaku5F53(rowM_CmmKomonsakiInfo, .Item("Fhyo5_2Kingaku4A"))
            ' The helper gets the M_CmmKomonsakiInfo row and the raw field value of 4A, already
            ' floored at zero. This is the only place 5A-5C are filled, and it runs only with
            ' JigyobunruiKbn off.
            .Item("Fhyo5_2Kingaku5B") = CalcKingaku5F53(rowM_CmmKomonsakiInfo, .Item("Fhyo5_2Kingaku4B"))
            .Item("Fhyo5_2Kingaku5C") = CalcKingaku5F53(rowM_CmmKomonsakiInfo, .Item("Fhyo5_2Kingaku4C"))
            '２）(2)  合計
            .Item("Fhyo5_2Kingaku5X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku5A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku5B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku5C"), False)
        End If

        '-- *********************************
        '-- 控除対象比入れ税額用合計 (この後の処理で使用するためのフラグ用変数)
        '-- *********************************

        Dim allDedeuct7A As Boolean = False
        ' Each of these flags turns True when its business type, items 7-12, has any non-zero
        ' amount, negative included, in A-C here or in D-E on the 5-1 row. The six flags are
        ' passed as one set to every helper call below.
        Dim allDedeuct8A As Boolean = False
        Dim allDedeuct9A As Boolean = False
        Dim allDedeuct10A As Boolean = False
        Dim allDedeuct11A As Boolean = False
        Dim allDedeuct12A As Boolean = False
        ' The count runs from 0 to 6 and gates the later steps. The 21 items need at least two
        ' active types, and the helper calls need at least three.
        Dim allDedeuct_Shiire_Count As Integer = 0

        ' The empty Then branch leaves the flag False when all five amounts are zero, and the Else
        ' counts the type. Example: 7A, 7B and 7C zero with 7D = 500 on the 5-1 row makes type 7
        ' active.
        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7A"), False) = Decimal.Zero AndAlso _
           ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7B"), False) = Decimal.Zero AndAlso _
           ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku7C"), False) = Decimal.Zero AndAlso _
           ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku7D"), False) = Decimal.Zero AndAlso _
           ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku7E"), False) = Decimal.Zero Then
        Else
            ' A flag is only ever set here, never cleared after its False start, so each type adds
            ' at most one to the count.
            allDedeuct7A = True
            allDedeuct_Shiire_Count = allDedeuct_Shiire_Count + 1
        End If

        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8A"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8B"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku8C"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku8D"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku8E"), False) = Decimal.Zero Then
        Else
            allDedeuct8A = True
            allDedeuct_Shiire_Count = allDedeuct_Shiire_Count + 1
        End If

        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9A"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9B"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku9C"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku9D"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku9E"), False) = Decimal.Zero Then
        Else
            allDedeuct9A = True
            allDedeuct_Shiire_Count = allDedeuct_Shiire_Count + 1
        End If

        ' Types 10-12 are tested like types 7-9. The later gates look only at how many types are
        ' active, while the helper also receives which ones.
        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10A"), False) = Decimal.Zero AndAlso _
           ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10B"), False) = Decimal.Zero AndAlso _
           ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku10C"), False) = Decimal.Zero AndAlso _
           ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku10D"), False) = Decimal.Zero AndAlso _
           ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku10E"), False) = Decimal.Zero Then
        Else
            allDedeuct10A = True
            allDedeuct_Shiire_Count = allDedeuct_Shiire_Count + 1
        End If

        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11A"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11B"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku11C"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku11D"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku11E"), False) = Decimal.Zero Then
        Else
            allDedeuct11A = True
            allDedeuct_Shiire_Count = allDedeuct_Shiire_Count + 1
        End If

        ' Example: with only types 7 and 9 active the count is 2, so the 21 items are worked out
        ' but no helper call is made.
        If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12A"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12B"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku12C"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku12D"), False) = Decimal.Zero AndAlso _
            ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku12E"), False) = Decimal.Zero Then
        Else
            allDedeuct12A = True
            allDedeuct_Shiire_Count = allDedeuct_Shiire_Count + 1
        End If

        '-- *********************************
        '-- 控除仕入れ税額の「１」「４」を計算（計算式により集計する場合）
        '-- *********************************

        Dim Fhyo5_1Kingaku12FWaria As Decimal = 0
        ' If no share reaches 75, the rate stays 0 and Watari_Text stays empty, so any 21 line
        ' worked out below becomes zero.
        Dim Watari_Text As String = String.Empty

        ' The shares are compared with 75, so they are on a 0-100 scale. The checks run from
        ' type 12 down to type 7 and each match overwrites the one before, so when two types
        ' both reach 75 the lower-numbered type wins. The rate goes from 0.9 for type 7 (text
        ' "1") down to 0.4 for type 12 (text "6").
        If ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku12FWariai"), False) >= 75 Then
            ' Example: 12F = 80 with every other share below 75 leaves rate 0.4 and text "6".
            ' Adding 7F = 76 makes the last check replace them with 0.9 and "1".
            Fhyo5_1Kingaku12FWaria = 0.4D
            ' The text stored with each rate is the type's position 1-6 counted from item 7. It is
            ' the value that 21XMinashi receives at the end.
            Watari_Text = "6"
        End If
        ' Type 11 at 75 or more replaces any type 12 match with 0.5 and "5".
        If ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku11FWariai"), False) >= 75 Then
            Fhyo5_1Kingaku12FWaria = 0.5D
            Watari_Text = "5"
        End If
        If ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku10FWariai"), False) >= 75 Then
            Fhyo5_1Kingaku12FWaria = 0.6D
            Watari_Text = "4"
        End If
        If ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku9FWariai"), False) >= 75 Then
            Fhyo5_1Kingaku12FWaria = 0.7D
            Watari_Text = "3"
        End If
        If ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku8FWariai"), False) >= 75 Then
            Fhyo5_1Kingaku12FWaria = 0.8D
            Watari_Text = "2"
        End If
        ' Type 7 is the last check, so it overrides every other match. A share of exactly 75
        ' already qualifies, because the test is greater than or equal.
        If ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku7FWariai"), False) >= 75 Then
            Fhyo5_1Kingaku12FWaria = 0.9D
            Watari_Text = "1"
        End If

        ' On the per-type path the columns run in the order A, B, C. For each one, item 20 is set
        ' by weighted share, then item 21 by the 75% rate, then the helper is called. By the time
        ' each helper call runs, the 20 and 21 fields of its own column and of the earlier columns
        ' have been written to the row.
        If ShzNullReplace.NBool(rowM_CmmKomonsakiInfo("JigyobunruiKbn")) = True Then

            '４）３％適用分
            Try
                ' A stored 20A is kept whenever 20AKbn is set, even if 13A is zero.
                If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20AKbn")) = False Then
                    ' A zero 13A, meaning no positive per-type tax, would make the division
                    ' fail, so 20A is set to zero instead.
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13A"), False) <> Decimal.Zero Then
                        ' 20A spreads 4A over the business types by their share of 13A: 4A *
                        ' sum(floor(max(0, line) * rate)) / 13A, with rates 0.9 for 14A down
                        ' to 0.4 for 19A. Multiplying before dividing keeps the value exact
                        ' until the last round-down. Example: 4A = 10,000, 14A = 600, 15A =
                        ' 400, so 13A = 1,000. The terms are 540 + 320 = 860, and 10,000 * 860
                        ' / 1,000 = 8,600.
                        .Item("Fhyo5_2Kingaku20A") = Math.RoundDown( _
                            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4A"), False) * _
                            ( _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14A"), False)) * 0.9D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15A"), False)) * 0.8D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16A"), False)) * 0.7D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17A"), False)) * 0.6D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18A"), False)) * 0.5D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19A"), False)) * 0.4D _
                            , 0) _
                            ) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13A"), False) _
                            , 0)
                    Else
                        .Item("Fhyo5_2Kingaku20A") = Decimal.Zero
                    End If
                End If
            Catch ex As OverflowException
                ' The product of 4A and the weighted sum can go past the Decimal range. The
                ' error is logged and 20A falls back to zero, so the run goes on with that
                ' line empty.
                Logger.Instance.WriteLine(LogLevel.[Error], "消費税計算処理(金額20A)でオーバーフローが発生しました。")
                ' The exception text goes out as a second log entry, after the fixed message that
                ' names the field.
                Logger.Instance.WriteLine(LogLevel.[Error], ex.ToString())
                .Item("Fhyo5_2Kingaku20A") = Decimal.Zero
            End Try

            '４）３％適用分
            If allDedeuct_Shiire_Count >= 2 Then
                ' A set 21AKbn keeps the stored figure even when two or more types are active.
                If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21AKbn")) = False Then
                    ' 21A applies the single 75%-rule rate to all of 4A, e.g. 4A = 10,000 with
                    ' type 7 at 75 or more gives 9,000. With fewer than two active types 21A
                    ' keeps the value set above, which is zero unless 21AKbn is set.
                    .Item("Fhyo5_2Kingaku21A") = Math.RoundDown( _
                        ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4A"), False) * Fhyo5_1Kingaku12FWaria, 0)
                End If
            End If

            '4 3%
            If allDedeuct_Shiire_Count >= 3 AndAlso ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku6F"), False) <> 0 Then
                ' The helper is called only with three or more active types, a non-zero 5-1 6F
                ' and a non-zero 13A. It gets the column letter and the six type flags. Its
                ' returned data set replaces ds. The With block still writes to the row
                ' fetched at the start, because With evaluates its target once.
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13A"), False) <> 0 Then
                    ' All four helper calls pass the same six type flags; only the column letter
                    ' differs between them.
                    ds = ShiireZeiCalcSub_F52_10P(ds, "A", allDedeuct7A, allDedeuct8A, allDedeuct9A, allDedeuct10A, allDedeuct11A, allDedeuct12A)
                End If
            End If

            '４）4％適用分
            Try
                ' Column B repeats the 20A rule, using 4B and 13B with the same weights.
                If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20BKbn")) = False Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13B"), False) <> Decimal.Zero Then
                        ' Example: 4B = 20,000, 14B = 300, 16B = 100, so 13B = 400. The terms are
                        ' 270 + 70 = 340, and 20,000 * 340 / 400 = 17,000.
                        .Item("Fhyo5_2Kingaku20B") = Math.RoundDown( _
                            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4B"), False) * _
                            ( _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14B"), False)) * 0.9D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15B"), False)) * 0.8D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16B"), False)) * 0.7D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17B"), False)) * 0.6D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18B"), False)) * 0.5D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19B"), False)) * 0.4D _
                            , 0) _
                            ) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13B"), False) _
                            , 0)
                    Else
                        .Item("Fhyo5_2Kingaku20B") = Decimal.Zero
                    End If
                End If
            Catch ex As OverflowException
                ' An overflow in 20B is logged and zeroed like one in 20A, and the method goes on
                ' to the steps that follow.
                Logger.Instance.WriteLine(LogLevel.[Error], "消費税計算処理(金額20B)でオーバーフローが発生しました。")
                Logger.Instance.WriteLine(LogLevel.[Error], ex.ToString())
                .Item("Fhyo5_2Kingaku20B") = Decimal.Zero
            End Try


            ' Example: 4B = 20,000 with type 8 at 75 or more gives 20,000 * 0.8 = 16,000.
            If allDedeuct_Shiire_Count >= 2 Then
                If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21BKbn")) = False Then
                    ' Same 75% rate as 21A, applied to 4B.
                    .Item("Fhyo5_2Kingaku21B") = Math.RoundDown( _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4B"), False) * Fhyo5_1Kingaku12FWaria, 0)
                End If
            End If

            ' The 5-1 6F test is repeated for each column, so a zero 6F skips every helper call in
            ' this method.
            If allDedeuct_Shiire_Count >= 3 AndAlso ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku6F"), False) <> 0 Then
                ' As for column A, a zero 13B also skips the helper, even when the count and 6F
                ' would allow the call.
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13B"), False) <> 0 Then
                    ' Same call as for column A, for column B.
                    ds = ShiireZeiCalcSub_F52_10P(ds, "B", allDedeuct7A, allDedeuct8A, allDedeuct9A, allDedeuct10A, allDedeuct11A, allDedeuct12A)
                End If
            End If

            '４）6.3％適用分
            Try
                ' Column C follows the same pattern, from 4C and 13C.
                If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku20CKbn")) = False Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13C"), False) <> Decimal.Zero Then
                        ' Example: 4C = 5,000 with only 19C = 200, so 13C = 200. The single term
                        ' is 200 * 0.4 = 80, and 5,000 * 80 / 200 = 2,000.
                        .Item("Fhyo5_2Kingaku20C") = Math.RoundDown( _
                            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4C"), False) * _
                            ( _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14C"), False)) * 0.9D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15C"), False)) * 0.8D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16C"), False)) * 0.7D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17C"), False)) * 0.6D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18C"), False)) * 0.5D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19C"), False)) * 0.4D _
                            , 0) _
                            ) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13C"), False) _
                            , 0)
                    Else
                        .Item("Fhyo5_2Kingaku20C") = Decimal.Zero
                    End If
                End If
            Catch ex As OverflowException
                Logger.Instance.WriteLine(LogLevel.[Error], "消費税計算処理(金額20C)でオーバーフローが発生しました。")
                Logger.Instance.WriteLine(LogLevel.[Error], ex.ToString())
                .Item("Fhyo5_2Kingaku20C") = Decimal.Zero
            End Try

            If allDedeuct_Shiire_Count >= 2 Then
                ' Example: 4C = 5,000 with no share at 75 or more gives rate 0, so 21C = 0.
                If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku21CKbn")) = False Then
                    ' Same 75% rate as 21A, applied to 4C.
                    .Item("Fhyo5_2Kingaku21C") = Math.RoundDown( _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4C"), False) * Fhyo5_1Kingaku12FWaria, 0)
                End If
            End If

            If allDedeuct_Shiire_Count >= 3 AndAlso ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku6F"), False) <> 0 Then
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13C"), False) <> 0 Then
                    ' Same call as for column C's siblings, with letter "C".
                    ds = ShiireZeiCalcSub_F52_10P(ds, "C", allDedeuct7A, allDedeuct8A, allDedeuct9A, allDedeuct10A, allDedeuct11A, allDedeuct12A)
                End If
            End If

        End If

        '-- *********************************
        '-- 控除仕入れ税額の「１」「４」を計算（全額控除の場合）
        '-- *********************************

        '４）X　経費と固定資産の合計
        If ShzNullReplace.NBool(rowM_CmmKomonsakiInfo("JigyobunruiKbn")) = True Then
            ' With blnAllDeduct set, the X column is worked out from X totals with the same
            ' formulas as A-C. Otherwise 20X-36X are each the plain sum of their A-C fields.
            ' On the first path this method's own code leaves 22X-36X at the zero set at the
            ' top.
            If blnAllDeduct = True Then

                ' Only the 20X division is guarded here; the 21X step and the helper call after it
                ' run outside this Try.
                Try
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13X"), False) <> Decimal.Zero Then
                        ' 13X clamps the X totals of 14-19 at zero, not each column, so a
                        ' negative column can offset another before the clamp. Example: 14A =
                        ' -100 and 14B = 300 give 14X = 200 inside 13X, while 13A + 13B counts
                        ' 0 + 300 = 300. 20X worked out this way need not equal 20A + 20B +
                        ' 20C.
                        .Item("Fhyo5_2Kingaku20X") = Math.RoundDown( _
                            ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4X"), False) * _
                            ( _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku14X"), False)) * 0.9D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku15X"), False)) * 0.8D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku16X"), False)) * 0.7D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku17X"), False)) * 0.6D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku18X"), False)) * 0.5D _
                            , 0) + _
                            Math.RoundDown( _
                            System.Math.Max(Decimal.Zero, ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku19X"), False)) * 0.4D _
                            , 0) _
                            ) / ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13X"), False) _
                            , 0)
                    Else
                        ' A zero 13X means no positive type tax, so 20X is set to zero instead
                        ' of dividing.
                        .Item("Fhyo5_2Kingaku20X") = Decimal.Zero
                    End If
                Catch ex As OverflowException
                    Logger.Instance.WriteLine(LogLevel.[Error], "消費税計算処理(金額20X)でオーバーフローが発生しました。")
                    Logger.Instance.WriteLine(LogLevel.[Error], ex.ToString())
                    ' On overflow 20X falls back to zero, as for the A-C columns.
                    .Item("Fhyo5_2Kingaku20X") = Decimal.Zero
                End Try

                '4A 合計 経費一括
                If allDedeuct_Shiire_Count >= 2 Then
                    ' 21X has no flag and is always overwritten here when two or more types
                    ' are active.
                    .Item("Fhyo5_2Kingaku21X") = Math.RoundDown( _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku4X"), False) * Fhyo5_1Kingaku12FWaria, 0)
                End If

                ' The helper for column X runs only on the blnAllDeduct path. On the summing path
                ' no helper call is made for X.
                If allDedeuct_Shiire_Count >= 3 AndAlso ShzNullReplace.NDec(rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Kingaku6F"), False) <> 0 Then
                    If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku13X"), False) <> 0 Then
                        ' Same call as for columns A-C, with letter "X" for the total column.
                        ds = ShiireZeiCalcSub_F52_10P(ds, "X", allDedeuct7A, allDedeuct8A, allDedeuct9A, allDedeuct10A, allDedeuct11A, allDedeuct12A)
                    End If
                End If
            Else

                '-- *********************************
                '-- 上記の該当しない場合、合計値を含め項目は合算する
                '-- *********************************

                .Item("Fhyo5_2Kingaku20X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20C"), False)

                '合計部分すべての項目に対し合算

                .Item("Fhyo5_2Kingaku21X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21C"), False)

                '４）X　経費と固定資産等への使用割合による計算による合算
                .Item("Fhyo5_2Kingaku22X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22C"), False)

                '５）課税売上対応分　合計
                .Item("Fhyo5_2Kingaku23X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23C"), False)
                '５）非課税売上対応分　合計
                .Item("Fhyo5_2Kingaku24X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24C"), False)

                '６）課税売上対応分　合計
                .Item("Fhyo5_2Kingaku25X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25C"), False)
                '６）非課税売上対応分　合計
                .Item("Fhyo5_2Kingaku26X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26C"), False)

                '７）課税売上対応分　合計
                .Item("Fhyo5_2Kingaku27X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27C"), False)
                '７）非課税売上対応分　合計
                .Item("Fhyo5_2Kingaku28X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28C"), False)

                '８）課税売上対応分　合計
                .Item("Fhyo5_2Kingaku29X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29C"), False)
                '８）非課税売上対応分　合計
                .Item("Fhyo5_2Kingaku30X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30C"), False)

                '９）課税売上対応分　合計
                .Item("Fhyo5_2Kingaku31X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku31A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku31B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku31C"), False)
                '９）非課税売上対応分　合計
                .Item("Fhyo5_2Kingaku32X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku32A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku32B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku32C"), False)

                '(10)課税売上対応分　合計
                .Item("Fhyo5_2Kingaku33X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku33A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku33B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku33C"), False)
                '(10)非課税売上対応分　合計
                .Item("Fhyo5_2Kingaku34X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku34A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku34B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku34C"), False)

                '(11)課税売上対応分　合計
                .Item("Fhyo5_2Kingaku35X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku35A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku35B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku35C"), False)
                '(11)非課税売上対応分　合計
                .Item("Fhyo5_2Kingaku36X") = _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku36A"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku36B"), False) + _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku36C"), False)

            End If

            ' 21XMinashi is given the 75% type text ("1" to "6") only when two or more types
            ' are active and at least one of 21A-21C is positive; otherwise it stays null.
            ' This runs after either X path, but only when JigyobunruiKbn is on.
            If allDedeuct_Shiire_Count >= 2 Then
                ' Example: 21A = 9,000 with 21B and 21C at zero passes this test, so the type text
                ' is stored. Negative 21 values count the same as zero here.
                If ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21A"), False) <= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21B"), False) <= Decimal.Zero AndAlso _
                    ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21C"), False) <= Decimal.Zero Then

                Else
                    ' At least one column gave a positive 21, so the type text of the chosen
                    ' 75% rate is recorded.
                    .Item("Fhyo5_2Kingaku21XMinashi") = Watari_Text
                End If
            End If
        End If

        '-- *********************************
        '-- 消費税額計算結果　⑪計
        '-- *********************************

        .Item("Fhyo5_2Keisanshiki37X") = rowT_Shz10PerFhyo5_1Kani.Item("Fhyo5_1Keisanshiki37F")

        ' The formula code for 37X is copied from 5-1 37F on every run, which replaces the
        ' conditional clear above. 37A-37C then take the line that code names ("20" to "36").
        ' Any other code, empty included, leaves them at the zero set earlier, or at the
        ' stored value when their Kbn flag is set. The 37A-37C code fields are not read here.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37AKbn")) = False Then
            ' The code must equal one of the two-character strings "20" to "36" exactly. A code
            ' such as "020" matches no case and leaves 37A at its earlier value.
            Select Case ShzNullReplace.NStr(.Item("Fhyo5_2Keisanshiki37X"), False)
                Case "20"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20A"), False)
                ' Code "21" takes this column's 75%-rate item, which is zero when fewer than two
                ' types are active and no override is kept.
                Case "21"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21A"), False)
                Case "22"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22A"), False)
                Case "23"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23A"), False)
                Case "24"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24A"), False)
                Case "25"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25A"), False)
                Case "26"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26A"), False)
                Case "27"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27A"), False)
                Case "28"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28A"), False)
                Case "29"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29A"), False)
                Case "30"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30A"), False)
                Case "31"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku31A"), False)
                Case "32"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku32A"), False)
                Case "33"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku33A"), False)
                Case "34"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku34A"), False)
                Case "35"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku35A"), False)
                Case "36"
                    .Item("Fhyo5_2Kingaku37A") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku36A"), False)
            End Select
        End If

        ' Column B uses the same mapping from the single 37X code, so all three columns always
        ' take the same item.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37BKbn")) = False Then
            Select Case ShzNullReplace.NStr(.Item("Fhyo5_2Keisanshiki37X"), False)
                Case "20"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20B"), False)
                Case "21"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21B"), False)
                Case "22"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22B"), False)
                Case "23"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23B"), False)
                Case "24"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24B"), False)
                Case "25"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25B"), False)
                Case "26"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26B"), False)
                Case "27"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27B"), False)
                Case "28"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28B"), False)
                Case "29"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29B"), False)
                Case "30"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30B"), False)
                Case "31"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku31B"), False)
                Case "32"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku32B"), False)
                Case "33"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku33B"), False)
                Case "34"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku34B"), False)
                Case "35"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku35B"), False)
                Case "36"
                    .Item("Fhyo5_2Kingaku37B") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku36B"), False)
            End Select
        End If

        ' Column C completes the set. 37X is decided next, from these three or from the X items,
        ' by blnAllDeduct.
        If ShzNullReplace.NBool(.Item("Fhyo5_2Kingaku37CKbn")) = False Then
            Select Case ShzNullReplace.NStr(.Item("Fhyo5_2Keisanshiki37X"), False)
                Case "20"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20C"), False)
                Case "21"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21C"), False)
                Case "22"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22C"), False)
                Case "23"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23C"), False)
                Case "24"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24C"), False)
                Case "25"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25C"), False)
                Case "26"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26C"), False)
                Case "27"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27C"), False)
                Case "28"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28C"), False)
                Case "29"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29C"), False)
                Case "30"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30C"), False)
                Case "31"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku31C"), False)
                Case "32"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku32C"), False)
                Case "33"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku33C"), False)
                Case "34"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku34C"), False)
                Case "35"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku35C"), False)
                Case "36"
                    .Item("Fhyo5_2Kingaku37C") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku36C"), False)
            End Select
        End If

        ' With blnAllDeduct set, 37X takes the X line named by the code and stays at zero for
        ' an unmatched code. Otherwise 37X is the plain sum of 37A-37C.
        If blnAllDeduct Then
            ' Example: code "21" with blnAllDeduct set copies 21X. With two or more active types
            ' that is 4X times the 75% rate, not 21A + 21B + 21C.
            Select Case ShzNullReplace.NStr(.Item("Fhyo5_2Keisanshiki37X"), False)
                Case "20"
                    ' Code "20" copies 20X, which on this path is the weighted share of 4X and
                    ' need not equal 20A + 20B + 20C.
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku20X"), False)
                Case "21"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku21X"), False)
                Case "22"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku22X"), False)
                Case "23"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku23X"), False)
                Case "24"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku24X"), False)
                Case "25"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku25X"), False)
                Case "26"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku26X"), False)
                Case "27"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku27X"), False)
                Case "28"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku28X"), False)
                Case "29"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku29X"), False)
                Case "30"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku30X"), False)
                Case "31"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku31X"), False)
                Case "32"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku32X"), False)
                Case "33"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku33X"), False)
                Case "34"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku34X"), False)
                Case "35"
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku35X"), False)
                Case "36"
                    ' Code "36" is the highest that any of the four selects handles.
                    .Item("Fhyo5_2Kingaku37X") = ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku36X"), False)
            End Select
        Else
            ' Without blnAllDeduct the total is just the three column results, whichever lines
            ' they came from.
            .Item("Fhyo5_2Kingaku37X") = _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku37A"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku37B"), False) + _
                ShzNullReplace.NDec(.Item("Fhyo5_2Kingaku37C"), False)
        End If

    End With

    ' The range check runs last, so it sees every field written above, helper results
    ' included. The bounds are 99,999,999,999,999 and -99,999,999,999,999.
    ds = DatasetLimitCheck(ds, "T_Shz10PerFhyo5_2Kani", 99999999999999D, -99999999999999D)

    ' The data set returned by the range check is what goes back to the caller.
    Return ds

End Function

#End Region


End Class
