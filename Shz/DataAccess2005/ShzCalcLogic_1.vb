Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Fills the derived C differences, the section totals 4, 7, 31 and 35, and the final amount
    ''' 36A in the first row of T_ShzV272NogyoKazei. Steps run top to bottom, and later totals read
    ''' values written earlier.
    ''' </summary>
    Public Function ShzV272KazeiTorihikiN(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' When the table is absent, the data set is returned unchanged and no range check is made.
        If Not ds.Tables.Contains("T_ShzV272NogyoKazei") Then
            Return ds
        End If

        ' Only the first row is read and written. If the table exists but has no rows, this throws
        ' IndexOutOfRangeException.
        With ds.Tables("T_ShzV272NogyoKazei").Rows(0)

            ' Each C value here is the A column less the B column of the same line, and each
            ' operand goes through ShzNullReplace.NDec first. For example, 1A = 500 and 1B = 120
            ' give 1C = 380.
            .Item("NogyoKazei1C") = ShzNullReplace.NDec(.Item("NogyoKazei1A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei1B"), False)
            .Item("NogyoKazei2KajiC") = ShzNullReplace.NDec(.Item("NogyoKazei2KajiA"), False)
            .Item("NogyoKazei2JigyoC") = ShzNullReplace.NDec(.Item("NogyoKazei2JigyoA"), False) - ShzNullReplace.NDec(.Item("NogyoKazei2JigyoB"), False)
            .Item("NogyoKazei3C") = ShzNullReplace.NDec(.Item("NogyoKazei3A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei3B"), False)
            .Item("NogyoKazei4C") = ShzNullReplace.NDec(.Item("NogyoKazei4A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei4B"), False)
            .Item("NogyoKazei8C") = ShzNullReplace.NDec(.Item("NogyoKazei8A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei8B"), False)
            .Item("NogyoKazei9C") = ShzNullReplace.NDec(.Item("NogyoKazei9A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei9B"), False)
            .Item("NogyoKazei10C") = ShzNullReplace.NDec(.Item("NogyoKazei10A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei10B"), False)
            .Item("NogyoKazei11C") = ShzNullReplace.NDec(.Item("NogyoKazei11A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei11B"), False)
            .Item("NogyoKazei12C") = ShzNullReplace.NDec(.Item("NogyoKazei12A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei12B"), False)
            .Item("NogyoKazei13C") = ShzNullReplace.NDec(.Item("NogyoKazei13A"), False)
            .Item("NogyoKazei14C") = ShzNullReplace.NDec(.Item("NogyoKazei14A"), False)
            .Item("NogyoKazei15C") = ShzNullReplace.NDec(.Item("NogyoKazei15A"), False)
            .Item("NogyoKazei16C") = ShzNullReplace.NDec(.Item("NogyoKazei16A"), False)
            .Item("NogyoKazei17C") = ShzNullReplace.NDec(.Item("NogyoKazei17A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei17B"), False)
            .Item("NogyoKazei18C") = ShzNullReplace.NDec(.Item("NogyoKazei18A"), False)

            .Item("NogyoKazei21C") = ShzNullReplace.NDec(.Item("NogyoKazei21A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei21B"), False)
            .Item("NogyoKazei22C") = ShzNullReplace.NDec(.Item("NogyoKazei22A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei22B"), False)
            .Item("NogyoKazei24C") = ShzNullReplace.NDec(.Item("NogyoKazei24A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei24B"), False)
            .Item("NogyoKazei25C") = ShzNullReplace.NDec(.Item("NogyoKazei25A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei25B"), False)
            .Item("NogyoKazei27C") = ShzNullReplace.NDec(.Item("NogyoKazei27A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei27B"), False)
            .Item("NogyoKazei28C") = ShzNullReplace.NDec(.Item("NogyoKazei28A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei28B"), False)
            .Item("NogyoKazei29C") = ShzNullReplace.NDec(.Item("NogyoKazei29A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei29B"), False)
            .Item("NogyoKazei30C") = ShzNullReplace.NDec(.Item("NogyoKazei30A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei30B"), False)

            .Item("NogyoKazei19B") = ShzNullReplace.NDec(.Item("NogyoKazei19A"), False)
            .Item("NogyoKazei20B") = ShzNullReplace.NDec(.Item("NogyoKazei20A"), False)
            .Item("NogyoKazei23B") = ShzNullReplace.NDec(.Item("NogyoKazei23A"), False)
            .Item("NogyoKazei26B") = ShzNullReplace.NDec(.Item("NogyoKazei26A"), False)

            ' 4A is rebuilt from its component lines and overwrites whatever 4A held on entry. It
            ' must stay before the 7A step, which reads it. For example, 1A = 600, 2KajiA = 100,
            ' 2JigyoA = 200 and 3A = 100 give 4A = 1,000.
            .Item("NogyoKazei4A") = ShzNullReplace.NDec(.Item("NogyoKazei1A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei2KajiA"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei2JigyoA"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei3A"), False)
            ' 4B sums only the three lines that have a B column, with no 2Kaji term. For example,
            ' 1B = 120, 2JigyoB = 30 and 3B = 50 give 4B = 200. No later step in this method reads
            ' 4B.
            .Item("NogyoKazei4B") = ShzNullReplace.NDec(.Item("NogyoKazei1B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei2JigyoB"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei3B"), False)
            ' 4C is rebuilt from the C column of each line and also adds NogyoKazeiMiseiC, which
            ' has no A or B column. So 4C can differ from 4A minus 4B by that amount. This sum
            ' must follow the per-line C assignments above.
            .Item("NogyoKazei4C") = ShzNullReplace.NDec(.Item("NogyoKazei1C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei2KajiC"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei2JigyoC"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei3C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazeiMiseiC"), False)

            ' This uses the 4A just summed above, so it must stay after that assignment. For
            ' example, 4A = 1,000, 5A = 200 and 6A = 50 give 7A = 850.
            .Item("NogyoKazei7A") = ShzNullReplace.NDec(.Item("NogyoKazei4A"), False) _
                                  - ShzNullReplace.NDec(.Item("NogyoKazei5A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei6A"), False)
            ' 31A sums the A column of every line from 8 through 30, 23 terms in all. None of
            ' these A values is written by this method, so this sum depends only on input values.
            ' The 35A step reads the result and must stay after this one.
            .Item("NogyoKazei31A") = ShzNullReplace.NDec(.Item("NogyoKazei8A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei9A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei10A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei11A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei12A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei13A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei14A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei15A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei16A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei17A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei18A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei19A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei20A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei21A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei22A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei23A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei24A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei25A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei26A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei27A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei28A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei29A"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei30A"), False)

            .Item("NogyoKazei31B") = ShzNullReplace.NDec(.Item("NogyoKazei8B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei9B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei10B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei11B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei12B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei17B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei19B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei20B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei21B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei22B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei23B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei24B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei25B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei26B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei27B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei28B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei29B"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei30B"), False)

            .Item("NogyoKazei31C") = ShzNullReplace.NDec(.Item("NogyoKazei8C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei9C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei10C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei11C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei12C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei13C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei14C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei15C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei16C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei17C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei18C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei21C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei22C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei24C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei25C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei27C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei28C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei29C"), False) _
                                  + ShzNullReplace.NDec(.Item("NogyoKazei30C"), False)

            ' 35A = 31A + 32A - 33A - 34A. It must run after 31A is summed.
            .Item("NogyoKazei35A") = ShzNullReplace.NDec(.Item("NogyoKazei31A"), False) _
                                   + ShzNullReplace.NDec(.Item("NogyoKazei32A"), False) _
                                   - ShzNullReplace.NDec(.Item("NogyoKazei33A"), False) _
                                   - ShzNullReplace.NDec(.Item("NogyoKazei34A"), False)
            ' This is the final amount: the 7A total less the 35A total. It must follow the 35A
            ' assignment. For example, 7A = 850 and 35A = 300 give 36A = 550.
            .Item("NogyoKazei36A") = ShzNullReplace.NDec(.Item("NogyoKazei7A"), False) _
                                   - ShzNullReplace.NDec(.Item("NogyoKazei35A"), False)
        End With

        ' The range check runs only after every derived column is filled, so the totals are
        ' covered too. The bounds are 14 nines on either side of zero. The returned data set
        ' replaces ds.
        ds = DatasetLimitCheck(ds, "T_ShzV272NogyoKazei", 99999999999999D, -99999999999999D)

        ' The caller receives the data set that DatasetLimitCheck returned, with every derived
        ' column of the first row already filled in.
        Return ds
    End Function


End Class
