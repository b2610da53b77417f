Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Fills the derived columns of the first row of T_ShzNogyoKazei in a fixed order. It writes
    ''' the per-line C (or B) values from the A and B inputs first, then the subtotals 4 and 31,
    ''' then the chained results 7, 35 and 36, which read values written earlier in the same call.
    ''' The row is changed in place through dr, so the caller's DataSet already holds these values
    ''' before the limit check hands back its set.
    ''' </summary>
    Public Function KazeiTorihikiN(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Works on the first row only. A missing table or an empty one throws before any column is
        ' written.
        Dim dr As DataRow = ds.Tables("T_ShzNogyoKazei").Rows(0)
        ' Each line's C column is A minus B, read from the values already in the row. For example,
        ' 1A 700 and 1B 200 give 1C 500. These C values must be written before the 4C and 31C sums
        ' below, which read them back from the row.
        dr("NogyoKazei1C") = ShzNullReplace.NDec(dr("NogyoKazei1A"), False) - ShzNullReplace.NDec(dr("NogyoKazei1B"), False)
        dr("NogyoKazei2KajiC") = ShzNullReplace.NDec(dr("NogyoKazei2KajiA"), False)
        dr("NogyoKazei2JigyoC") = ShzNullReplace.NDec(dr("NogyoKazei2JigyoA"), False) - ShzNullReplace.NDec(dr("NogyoKazei2JigyoB"), False)
        dr("NogyoKazei3C") = ShzNullReplace.NDec(dr("NogyoKazei3A"), False) - ShzNullReplace.NDec(dr("NogyoKazei3B"), False)
        dr("NogyoKazei4C") = ShzNullReplace.NDec(dr("NogyoKazei4A"), False) - ShzNullReplace.NDec(dr("NogyoKazei4B"), False)
        dr("NogyoKazei8C") = ShzNullReplace.NDec(dr("NogyoKazei8A"), False) - ShzNullReplace.NDec(dr("NogyoKazei8B"), False)
        dr("NogyoKazei9C") = ShzNullReplace.NDec(dr("NogyoKazei9A"), False) - ShzNullReplace.NDec(dr("NogyoKazei9B"), False)
        dr("NogyoKazei10C") = ShzNullReplace.NDec(dr("NogyoKazei10A"), False) - ShzNullReplace.NDec(dr("NogyoKazei10B"), False)
        dr("NogyoKazei11C") = ShzNullReplace.NDec(dr("NogyoKazei11A"), False) - ShzNullReplace.NDec(dr("NogyoKazei11B"), False)
        dr("NogyoKazei12C") = ShzNullReplace.NDec(dr("NogyoKazei12A"), False) - ShzNullReplace.NDec(dr("NogyoKazei12B"), False)
        dr("NogyoKazei13C") = ShzNullReplace.NDec(dr("NogyoKazei13A"), False)
        dr("NogyoKazei14C") = ShzNullReplace.NDec(dr("NogyoKazei14A"), False)
        dr("NogyoKazei15C") = ShzNullReplace.NDec(dr("NogyoKazei15A"), False)
        dr("NogyoKazei16C") = ShzNullReplace.NDec(dr("NogyoKazei16A"), False)
        dr("NogyoKazei17C") = ShzNullReplace.NDec(dr("NogyoKazei17A"), False) - ShzNullReplace.NDec(dr("NogyoKazei17B"), False)
        dr("NogyoKazei18C") = ShzNullReplace.NDec(dr("NogyoKazei18A"), False)
        dr("NogyoKazei21C") = ShzNullReplace.NDec(dr("NogyoKazei21A"), False) - ShzNullReplace.NDec(dr("NogyoKazei21B"), False)
        dr("NogyoKazei22C") = ShzNullReplace.NDec(dr("NogyoKazei22A"), False) - ShzNullReplace.NDec(dr("NogyoKazei22B"), False)
        dr("NogyoKazei24C") = ShzNullReplace.NDec(dr("NogyoKazei24A"), False) - ShzNullReplace.NDec(dr("NogyoKazei24B"), False)
        dr("NogyoKazei25C") = ShzNullReplace.NDec(dr("NogyoKazei25A"), False) - ShzNullReplace.NDec(dr("NogyoKazei25B"), False)
        dr("NogyoKazei27C") = ShzNullReplace.NDec(dr("NogyoKazei27A"), False) - ShzNullReplace.NDec(dr("NogyoKazei27B"), False)
        dr("NogyoKazei28C") = ShzNullReplace.NDec(dr("NogyoKazei28A"), False) - ShzNullReplace.NDec(dr("NogyoKazei28B"), False)
        dr("NogyoKazei29C") = ShzNullReplace.NDec(dr("NogyoKazei29A"), False) - ShzNullReplace.NDec(dr("NogyoKazei29B"), False)
        dr("NogyoKazei30C") = ShzNullReplace.NDec(dr("NogyoKazei30A"), False) - ShzNullReplace.NDec(dr("NogyoKazei30B"), False)
        dr("NogyoKazei19B") = ShzNullReplace.NDec(dr("NogyoKazei19A"), False)
        dr("NogyoKazei20B") = ShzNullReplace.NDec(dr("NogyoKazei20A"), False)
        dr("NogyoKazei23B") = ShzNullReplace.NDec(dr("NogyoKazei23A"), False)
        dr("NogyoKazei26B") = ShzNullReplace.NDec(dr("NogyoKazei26A"), False)

        ' Rebuilds 4A from its parts, replacing whatever total was stored. For example, 1A 400,
        ' 2KajiA 100, 2JigyoA 300 and 3A 200 give 4A 1,000.
        dr("NogyoKazei4A") = ShzNullReplace.NDec(dr("NogyoKazei1A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei2KajiA"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei2JigyoA"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei3A"), False)

        ' Does the same for 4B, over the three lines that carry a B value. For example, 1B 200,
        ' 2JigyoB 50 and 3B 50 give 4B 300.
        dr("NogyoKazei4B") = ShzNullReplace.NDec(dr("NogyoKazei1B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei2JigyoB"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei3B"), False)

        ' Sums the C values written above plus NogyoKazeiMiseiC, which this method does not
        ' compute and so takes from the row as supplied. Each of those C values is its A minus its
        ' B, so 4C works out to the new 4A minus the new 4B plus MiseiC. With 4A 1,000, 4B 300 and
        ' MiseiC 20, 4C is 720.
        dr("NogyoKazei4C") = ShzNullReplace.NDec(dr("NogyoKazei1C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei2KajiC"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei2JigyoC"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei3C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazeiMiseiC"), False)

        ' Needs the rebuilt 4A, so it must stay after the 43 step. For example, 4A 1,000 minus 5A
        ' 200 plus 6A 50 gives 7A 850.
        dr("NogyoKazei7A") = ShzNullReplace.NDec(dr("NogyoKazei4A"), False) - _
                          ShzNullReplace.NDec(dr("NogyoKazei5A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei6A"), False)

        ' Adds every line from 8 to 30 in column A.
        dr("NogyoKazei31A") = ShzNullReplace.NDec(dr("NogyoKazei8A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei9A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei10A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei11A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei12A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei13A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei14A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei15A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei16A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei17A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei18A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei19A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei20A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei21A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei22A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei23A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei24A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei25A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei26A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei27A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei28A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei29A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei30A"), False)

        ' Covers only the lines whose B was written or kept above: 8 to 12, 17, and 19 to 30. For
        ' example, if only 8B 100 and 19A 40 are set, 19B becomes 40 and 31B is 140.
        dr("NogyoKazei31B") = ShzNullReplace.NDec(dr("NogyoKazei8B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei9B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei10B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei11B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei12B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei17B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei19B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei20B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei21B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei22B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei23B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei24B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei25B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei26B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei27B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei28B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei29B"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei30B"), False)

        ' Takes the C column of every line from 8 to 30 except 19, 20, 23 and 26, so it must
        ' follow all the per-line C assignments at the top. For example, 8C 500, 13C 200 and 30C
        ' 100 with the rest zero give 31C 800.
        dr("NogyoKazei31C") = ShzNullReplace.NDec(dr("NogyoKazei8C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei9C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei10C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei11C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei12C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei13C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei14C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei15C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei16C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei17C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei18C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei21C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei22C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei24C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei25C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei27C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei28C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei29C"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei30C"), False)

        ' Needs 31A, so it must stay after the 62 step. For example, 31A 5,000 plus 32A 300 minus
        ' 33A 100 minus 34A 200 gives 35A 5,000.
        dr("NogyoKazei35A") = ShzNullReplace.NDec(dr("NogyoKazei31A"), False) + _
                          ShzNullReplace.NDec(dr("NogyoKazei32A"), False) - _
                          ShzNullReplace.NDec(dr("NogyoKazei33A"), False) - _
                          ShzNullReplace.NDec(dr("NogyoKazei34A"), False)

        ' The balance can be negative. For example, 7A 850 minus 35A 5,000 gives 36A of -4,150.
        dr("NogyoKazei36A") = ShzNullReplace.NDec(dr("NogyoKazei7A"), False) - _
                              ShzNullReplace.NDec(dr("NogyoKazei35A"), False)

        '2012/04/21 要望6
        '②トランザクション項目上下限値エラーチェック
        ds = DatasetLimitCheck(ds, "T_ShzNogyoKazei", 99999999999999D, -99999999999999D)

        ' The returned set is the one from the limit check, which ran after every derived value
        ' was written. That check used bounds of plus and minus 99,999,999,999,999, so the totals
        ' above were checked as well.
        Return ds


    End Function

End Class
