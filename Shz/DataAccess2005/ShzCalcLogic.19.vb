Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Fills the derived columns of T_Shz8perNogyoKazei in place and returns the dataset from
    ''' the range check. Callers must use the returned dataset, not the one they passed in.
    ''' </summary>
    Public Function Shz8PerKazeiTorihikiN(ByVal userContext As UserContextData, ByVal ds As System.Data.DataSet) As System.Data.DataSet

        ' A dataset without this table is returned unchanged.
        If ds.Tables.Contains("T_Shz8perNogyoKazei") = False Then
            ' DatasetLimitCheck is skipped on this path, so no bound is applied and no other table
            ' in the dataset is touched.
            Return ds
        End If
        ' Only the first row is read and written. The table must hold at least one row, or the
        ' Rows(0) indexer throws IndexOutOfRangeException.
        With ds.Tables("T_Shz8perNogyoKazei").Rows(0)
            ' C is A minus B. For example, 1A = 1,000,000 and 1B = 200,000 give 1C = 800,000.
            ' Nothing stops B exceeding A, so C can come out negative.
            .Item("NogyoKazei1C") = ShzNullReplace.NDec(.Item("NogyoKazei1A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei1B"), False)
            ' 2KajiC takes A alone. A 2KajiB value is used neither here nor in the 4B total.
            .Item("NogyoKazei2KajiC") = ShzNullReplace.NDec(.Item("NogyoKazei2KajiA"), False)
            ' Unlike the 2Kaji line, 2JigyoC subtracts its B column, and that same 2JigyoB is one
            ' of the three B terms in 4B. For example, 2JigyoA = 500,000 and 2JigyoB = 120,000
            ' give 2JigyoC = 380,000.
            .Item("NogyoKazei2JigyoC") = ShzNullReplace.NDec(.Item("NogyoKazei2JigyoA"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei2JigyoB"), False)
            ' 3C follows the same A minus B rule. It is the last C term before MiseiC in the 4C
            ' total, so 1C to 3C must all be set before that total runs.
            .Item("NogyoKazei3C") = ShzNullReplace.NDec(.Item("NogyoKazei3A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei3B"), False)
            .Item("NogyoKazei8C") = ShzNullReplace.NDec(.Item("NogyoKazei8A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei8B"), False)
            ' 9C to 12C repeat the A minus B rule. Each of their B columns is also a term of 31B,
            ' so for these lines the A minus B difference is exactly the C that 31C adds.
            .Item("NogyoKazei9C") = ShzNullReplace.NDec(.Item("NogyoKazei9A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei9B"), False)
            .Item("NogyoKazei10C") = ShzNullReplace.NDec(.Item("NogyoKazei10A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei10B"), False)
            .Item("NogyoKazei11C") = ShzNullReplace.NDec(.Item("NogyoKazei11A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei11B"), False)
            .Item("NogyoKazei12C") = ShzNullReplace.NDec(.Item("NogyoKazei12A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei12B"), False)
            ' 13C to 16C copy A with no subtraction, and their B columns appear in neither 31B nor
            ' 31C, which keeps 31A minus 31B equal to 31C. For example, 13A = 70,000 gives 13C =
            ' 70,000.
            .Item("NogyoKazei13C") = ShzNullReplace.NDec(.Item("NogyoKazei13A"), False)
            .Item("NogyoKazei14C") = ShzNullReplace.NDec(.Item("NogyoKazei14A"), False)
            .Item("NogyoKazei15C") = ShzNullReplace.NDec(.Item("NogyoKazei15A"), False)
            .Item("NogyoKazei16C") = ShzNullReplace.NDec(.Item("NogyoKazei16A"), False)
            ' 17 returns to the A minus B rule, so 17B, unlike 13B to 16B and 18B, is a term of
            ' 31B.
            .Item("NogyoKazei17C") = ShzNullReplace.NDec(.Item("NogyoKazei17A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei17B"), False)
            ' 18C copies A just as 13C to 16C do, and 18B is left out of 31B for the same reason.
            .Item("NogyoKazei18C") = ShzNullReplace.NDec(.Item("NogyoKazei18A"), False)
            .Item("NogyoKazei21C") = ShzNullReplace.NDec(.Item("NogyoKazei21A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei21B"), False)
            .Item("NogyoKazei22C") = ShzNullReplace.NDec(.Item("NogyoKazei22A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei22B"), False)
            .Item("NogyoKazei24C") = ShzNullReplace.NDec(.Item("NogyoKazei24A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei24B"), False)
            .Item("NogyoKazei25C") = ShzNullReplace.NDec(.Item("NogyoKazei25A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei25B"), False)
            .Item("NogyoKazei27C") = ShzNullReplace.NDec(.Item("NogyoKazei27A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei27B"), False)
            .Item("NogyoKazei28C") = ShzNullReplace.NDec(.Item("NogyoKazei28A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei28B"), False)
            .Item("NogyoKazei29C") = ShzNullReplace.NDec(.Item("NogyoKazei29A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei29B"), False)
            ' 30C is the last C term. A line added to this block also needs its term in each of
            ' the 31 totals and in both D/E branches.
            .Item("NogyoKazei30C") = ShzNullReplace.NDec(.Item("NogyoKazei30A"), False) _
                - ShzNullReplace.NDec(.Item("NogyoKazei30B"), False)


            ' For 19, 20, 23 and 26 the A value is copied into B instead of C, so each amount
            ' appears in both 31A and 31B and cancels in their difference. For example, 19A =
            ' 50,000 gives 19B = 50,000, adding 50,000 to 31A and 50,000 to 31B. These copies must
            ' precede the 31B total that reads them.
            .Item("NogyoKazei19B") = ShzNullReplace.NDec(.Item("NogyoKazei19A"), False)
            .Item("NogyoKazei20B") = ShzNullReplace.NDec(.Item("NogyoKazei20A"), False)
            ' 23A, like 19A and 20A, counts in 31A and, through this copy, in 31B.
            .Item("NogyoKazei23B") = ShzNullReplace.NDec(.Item("NogyoKazei23A"), False)
            ' 26B is the last copied B. None of these four lines gets a C, D or E value in this
            ' method.
            .Item("NogyoKazei26B") = ShzNullReplace.NDec(.Item("NogyoKazei26A"), False)

            ' This flag decides which of D and E is entered and which is derived. Only the
            ' exact string "1" derives D; any other value derives E. In both branches D + E
            ' equals C for each line.
            If ShzNullReplace.NStr(.Item("NogyoKazeiZeiTekiyoKbn"), False) = "1" Then

                ' D is C minus the entered E. For example, 1C = 800,000 and 1E = 300,000 give
                ' 1D = 500,000. C must already be set above, so this block has to stay after
                ' the C assignments.
                .Item("NogyoKazei1D") = ShzNullReplace.NDec(.Item("NogyoKazei1C"), False) _
                                      - ShzNullReplace.NDec(.Item("NogyoKazei1E"), False)

                ' 2KajiC was just set equal to 2KajiA, so this D is in effect 2KajiA minus 2KajiE,
                ' and 2KajiB plays no part.
                .Item("NogyoKazei2KajiD") = ShzNullReplace.NDec(.Item("NogyoKazei2KajiC"), False) _
                                          - ShzNullReplace.NDec(.Item("NogyoKazei2KajiE"), False)

                ' 2JigyoD uses the C that already has 2JigyoB removed. For example, 2JigyoC =
                ' 380,000 and 2JigyoE = 80,000 give 2JigyoD = 300,000.
                .Item("NogyoKazei2JigyoD") = ShzNullReplace.NDec(.Item("NogyoKazei2JigyoC"), False) _
                                           - ShzNullReplace.NDec(.Item("NogyoKazei2JigyoE"), False)

                .Item("NogyoKazei3D") = ShzNullReplace.NDec(.Item("NogyoKazei3C"), False) _
                                      - ShzNullReplace.NDec(.Item("NogyoKazei3E"), False)

                ' MiseiC is never derived in this method. Its stored value is used here and in
                ' the 4C total.
                .Item("NogyoKazeiMiseiD") = ShzNullReplace.NDec(.Item("NogyoKazeiMiseiC"), False) _
                                          - ShzNullReplace.NDec(.Item("NogyoKazeiMiseiE"), False)

                .Item("NogyoKazei8D") = ShzNullReplace.NDec(.Item("NogyoKazei8C"), False) _
                                      - ShzNullReplace.NDec(.Item("NogyoKazei8E"), False)

                ' 9D uses 9C, which already reflects 9B, so B is not subtracted a second time.
                .Item("NogyoKazei9D") = ShzNullReplace.NDec(.Item("NogyoKazei9C"), False) _
                                      - ShzNullReplace.NDec(.Item("NogyoKazei9E"), False)

                .Item("NogyoKazei10D") = ShzNullReplace.NDec(.Item("NogyoKazei10C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei10E"), False)

                .Item("NogyoKazei11D") = ShzNullReplace.NDec(.Item("NogyoKazei11C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei11E"), False)

                .Item("NogyoKazei12D") = ShzNullReplace.NDec(.Item("NogyoKazei12C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei12E"), False)

                ' 13C equals 13A, so 13D here amounts to 13A minus 13E.
                .Item("NogyoKazei13D") = ShzNullReplace.NDec(.Item("NogyoKazei13C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei13E"), False)

                .Item("NogyoKazei14D") = ShzNullReplace.NDec(.Item("NogyoKazei14C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei14E"), False)

                .Item("NogyoKazei15D") = ShzNullReplace.NDec(.Item("NogyoKazei15C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei15E"), False)

                .Item("NogyoKazei16D") = ShzNullReplace.NDec(.Item("NogyoKazei16C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei16E"), False)

                .Item("NogyoKazei17D") = ShzNullReplace.NDec(.Item("NogyoKazei17C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei17E"), False)

                ' 18D is likewise 18A minus 18E, since 18C was copied from 18A.
                .Item("NogyoKazei18D") = ShzNullReplace.NDec(.Item("NogyoKazei18C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei18E"), False)

                .Item("NogyoKazei21D") = ShzNullReplace.NDec(.Item("NogyoKazei21C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei21E"), False)

                .Item("NogyoKazei22D") = ShzNullReplace.NDec(.Item("NogyoKazei22C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei22E"), False)

                .Item("NogyoKazei24D") = ShzNullReplace.NDec(.Item("NogyoKazei24C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei24E"), False)

                .Item("NogyoKazei25D") = ShzNullReplace.NDec(.Item("NogyoKazei25C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei25E"), False)

                .Item("NogyoKazei27D") = ShzNullReplace.NDec(.Item("NogyoKazei27C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei27E"), False)

                .Item("NogyoKazei28D") = ShzNullReplace.NDec(.Item("NogyoKazei28C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei28E"), False)

                .Item("NogyoKazei29D") = ShzNullReplace.NDec(.Item("NogyoKazei29C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei29E"), False)

                ' 30D closes the branch. The E columns keep their entered values in this branch,
                ' and 31E reads them as stored.
                .Item("NogyoKazei30D") = ShzNullReplace.NDec(.Item("NogyoKazei30C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei30E"), False)

            Else


                ' E is C minus the entered D. For example, 1C = 800,000 and 1D = 500,000 give
                ' 1E = 300,000. The D columns are read as stored here and are not
                ' recalculated.
                .Item("NogyoKazei1E") = ShzNullReplace.NDec(.Item("NogyoKazei1C"), False) _
                                      - ShzNullReplace.NDec(.Item("NogyoKazei1D"), False)

                ' 2KajiE becomes 2KajiA minus 2KajiD, because 2KajiC was copied from A.
                .Item("NogyoKazei2KajiE") = ShzNullReplace.NDec(.Item("NogyoKazei2KajiC"), False) _
                                          - ShzNullReplace.NDec(.Item("NogyoKazei2KajiD"), False)

                ' For example, 2JigyoC = 380,000 and 2JigyoD = 300,000 give 2JigyoE = 80,000, the
                ' inverse of the D branch.
                .Item("NogyoKazei2JigyoE") = ShzNullReplace.NDec(.Item("NogyoKazei2JigyoC"), False) _
                                           - ShzNullReplace.NDec(.Item("NogyoKazei2JigyoD"), False)

                .Item("NogyoKazei3E") = ShzNullReplace.NDec(.Item("NogyoKazei3C"), False) _
                                      - ShzNullReplace.NDec(.Item("NogyoKazei3D"), False)

                ' MiseiC is read as stored, as in the other branch.
                .Item("NogyoKazeiMiseiE") = ShzNullReplace.NDec(.Item("NogyoKazeiMiseiC"), False) _
                                          - ShzNullReplace.NDec(.Item("NogyoKazeiMiseiD"), False)

                .Item("NogyoKazei8E") = ShzNullReplace.NDec(.Item("NogyoKazei8C"), False) _
                                      - ShzNullReplace.NDec(.Item("NogyoKazei8D"), False)

                ' 9E likewise uses 9C as derived, so 9B is taken off only once.
                .Item("NogyoKazei9E") = ShzNullReplace.NDec(.Item("NogyoKazei9C"), False) _
                                      - ShzNullReplace.NDec(.Item("NogyoKazei9D"), False)

                .Item("NogyoKazei10E") = ShzNullReplace.NDec(.Item("NogyoKazei10C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei10D"), False)

                .Item("NogyoKazei11E") = ShzNullReplace.NDec(.Item("NogyoKazei11C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei11D"), False)

                .Item("NogyoKazei12E") = ShzNullReplace.NDec(.Item("NogyoKazei12C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei12D"), False)

                ' 13E amounts to 13A minus 13D, since 13C holds 13A.
                .Item("NogyoKazei13E") = ShzNullReplace.NDec(.Item("NogyoKazei13C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei13D"), False)

                .Item("NogyoKazei14E") = ShzNullReplace.NDec(.Item("NogyoKazei14C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei14D"), False)

                .Item("NogyoKazei15E") = ShzNullReplace.NDec(.Item("NogyoKazei15C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei15D"), False)

                .Item("NogyoKazei16E") = ShzNullReplace.NDec(.Item("NogyoKazei16C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei16D"), False)

                .Item("NogyoKazei17E") = ShzNullReplace.NDec(.Item("NogyoKazei17C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei17D"), False)

                .Item("NogyoKazei18E") = ShzNullReplace.NDec(.Item("NogyoKazei18C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei18D"), False)

                .Item("NogyoKazei21E") = ShzNullReplace.NDec(.Item("NogyoKazei21C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei21D"), False)

                .Item("NogyoKazei22E") = ShzNullReplace.NDec(.Item("NogyoKazei22C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei22D"), False)

                .Item("NogyoKazei24E") = ShzNullReplace.NDec(.Item("NogyoKazei24C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei24D"), False)

                .Item("NogyoKazei25E") = ShzNullReplace.NDec(.Item("NogyoKazei25C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei25D"), False)

                .Item("NogyoKazei27E") = ShzNullReplace.NDec(.Item("NogyoKazei27C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei27D"), False)

                .Item("NogyoKazei28E") = ShzNullReplace.NDec(.Item("NogyoKazei28C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei28D"), False)

                .Item("NogyoKazei29E") = ShzNullReplace.NDec(.Item("NogyoKazei29C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei29D"), False)

                ' 30E closes this branch. The D columns stay as entered, and 31D reads them as
                ' stored.
                .Item("NogyoKazei30E") = ShzNullReplace.NDec(.Item("NogyoKazei30C"), False) _
                                       - ShzNullReplace.NDec(.Item("NogyoKazei30D"), False)

            End If

            ' The totals come after the D/E branch because 4D, 4E, 31D and 31E read the values
            ' that branch has just written. 4A has no Misei term, while 4C to 4E do.
            .Item("NogyoKazei4A") = ShzNullReplace.NDec(.Item("NogyoKazei1A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei2KajiA"), False) + ShzNullReplace.NDec(.Item("NogyoKazei2JigyoA"), False) + ShzNullReplace.NDec(.Item("NogyoKazei3A"), False)
            ' 2KajiB is omitted here, matching 2KajiC, which ignores B.
            .Item("NogyoKazei4B") = ShzNullReplace.NDec(.Item("NogyoKazei1B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei2JigyoB"), False) + ShzNullReplace.NDec(.Item("NogyoKazei3B"), False)
            .Item("NogyoKazei4C") = ShzNullReplace.NDec(.Item("NogyoKazei1C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei2KajiC"), False) + ShzNullReplace.NDec(.Item("NogyoKazei2JigyoC"), False) + ShzNullReplace.NDec(.Item("NogyoKazei3C"), False) + ShzNullReplace.NDec(.Item("NogyoKazeiMiseiC"), False)
            ' Whichever branch ran, each D plus E equals its C, Misei included, so 4D plus 4E
            ' equals 4C. For example, 4C = 1,500,000 and 4D = 1,100,000 leave 4E = 400,000 below.
            .Item("NogyoKazei4D") = ShzNullReplace.NDec(.Item("NogyoKazei1D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei2KajiD"), False) + ShzNullReplace.NDec(.Item("NogyoKazei2JigyoD"), False) + ShzNullReplace.NDec(.Item("NogyoKazei3D"), False) + ShzNullReplace.NDec(.Item("NogyoKazeiMiseiD"), False)
            ' 4E sums the same five lines as 4D. Adding a line to one of these totals without the
            ' other would break 4D + 4E = 4C.
            .Item("NogyoKazei4E") = ShzNullReplace.NDec(.Item("NogyoKazei1E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei2KajiE"), False) + ShzNullReplace.NDec(.Item("NogyoKazei2JigyoE"), False) + ShzNullReplace.NDec(.Item("NogyoKazei3E"), False) + ShzNullReplace.NDec(.Item("NogyoKazeiMiseiE"), False)

            ' 5A and 6A are read as stored. For example, 4A = 3,000,000, 5A = 100,000 and 6A =
            ' 50,000 give 7A = 2,950,000.
            .Item("NogyoKazei7A") = ShzNullReplace.NDec(.Item("NogyoKazei4A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei5A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei6A"), False)

            ' 31A adds the A column of all 23 lines from 8 to 30, including 19, 20, 23 and 26,
            ' which have no C. 35A and 36A depend on this total.
            .Item("NogyoKazei31A") = ShzNullReplace.NDec(.Item("NogyoKazei8A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei9A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei10A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei11A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei12A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei13A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei14A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei15A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei16A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei17A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei18A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei19A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei20A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei21A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei22A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei23A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei24A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei25A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei26A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei27A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei28A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei29A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei30A"), False)
            ' 31B has 18 terms. It leaves out 13 to 16 and 18, whose C ignores B, and includes the
            ' copied 19B, 20B, 23B and 26B. With all other columns zero, 8A = 1,000,000, 8B =
            ' 100,000 and 19A = 50,000 give 31A = 1,050,000 and 31B = 150,000.
            .Item("NogyoKazei31B") = ShzNullReplace.NDec(.Item("NogyoKazei8B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei9B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei10B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei11B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei12B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei17B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei19B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei20B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei21B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei22B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei23B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei24B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei25B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei26B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei27B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei28B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei29B"), False) + ShzNullReplace.NDec(.Item("NogyoKazei30B"), False)
            ' 31C has 19 terms, one for each line whose C was derived above. Because of which
            ' terms 31A and 31B include, 31C equals 31A minus 31B. With the figures above it is
            ' 900,000, which is 1,050,000 minus 150,000.
            .Item("NogyoKazei31C") = ShzNullReplace.NDec(.Item("NogyoKazei8C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei9C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei10C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei11C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei12C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei13C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei14C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei15C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei16C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei17C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei18C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei21C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei22C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei24C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei25C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei27C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei28C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei29C"), False) + ShzNullReplace.NDec(.Item("NogyoKazei30C"), False)
            ' 31D and 31E cover the same 19 lines as 31C, so 31D plus 31E equals 31C under either
            ' branch.
            .Item("NogyoKazei31D") = ShzNullReplace.NDec(.Item("NogyoKazei8D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei9D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei10D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei11D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei12D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei13D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei14D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei15D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei16D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei17D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei18D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei21D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei22D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei24D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei25D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei27D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei28D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei29D"), False) + ShzNullReplace.NDec(.Item("NogyoKazei30D"), False)
            ' 31E reads the values the else branch just wrote, or the entered E values when the
            ' flag is "1".
            .Item("NogyoKazei31E") = ShzNullReplace.NDec(.Item("NogyoKazei8E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei9E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei10E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei11E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei12E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei13E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei14E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei15E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei16E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei17E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei18E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei21E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei22E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei24E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei25E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei27E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei28E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei29E"), False) + ShzNullReplace.NDec(.Item("NogyoKazei30E"), False)

            ' 32A, 33A and 34A are read as stored. For example, 31A = 2,000,000, 32A = 10,000,
            ' 33A = 5,000 and 34A = 5,000 give 35A = 2,000,000.
            .Item("NogyoKazei35A") = ShzNullReplace.NDec(.Item("NogyoKazei31A"), False) + ShzNullReplace.NDec(.Item("NogyoKazei32A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei33A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei34A"), False)
            ' 7A and 35A must both be set first. With the figures above, 7A = 2,950,000 and
            ' 35A = 2,000,000 give 36A = 950,000. The result is negative whenever 35A exceeds
            ' 7A.
            .Item("NogyoKazei36A") = ShzNullReplace.NDec(.Item("NogyoKazei7A"), False) - ShzNullReplace.NDec(.Item("NogyoKazei35A"), False)
        End With

        ' This runs last, so the derived and total columns are already in the dataset it
        ' receives. The bounds passed are fourteen nines either side of zero, as Decimal
        ' values.
        ds = DatasetLimitCheck(ds, "T_Shz8perNogyoKazei", 99999999999999D, -99999999999999D)

        ' The row was changed in place before the check. Even if DatasetLimitCheck hands back a
        ' different object, the dataset the caller passed in already carries the derived values,
        ' though the bounds check applies only to the returned one.
        Return ds

    End Function

End Class
