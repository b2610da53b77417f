Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic
    ''' <summary>
    ''' Fills in the derived cells of the 8% taxable-transaction worksheet. The work is done in
    ''' place on the first row of T_Shz8perJigyoKazei, and the same dataset is returned after the
    ''' limit check. Input cells are the A amounts, the B exempt amounts (except where copied from
    ''' A), and either D or E depending on the treatment code.
    ''' </summary>
    Public Function Shz8PerKazeiTorihikiJ(userContext As UserContextData, ds As DataSet) As DataSet
        ' If the worksheet table is absent, the dataset is returned untouched. No values are
        ' computed and no limit check is run.
        If ds.Tables.Contains("T_Shz8perJigyoKazei") = False Then
            ' The caller gets back the same object it passed in. From the return value alone, it
            ' cannot tell whether the calculation ran or the table was missing.
            Return ds
        End If

        ' Only the first row of the table is computed. If the table exists but has no rows,
        ' Rows(0) throws before anything is written.
        With ds.Tables("T_Shz8perJigyoKazei").Rows(0)
            ' Row 1 follows the pattern used for most rows: C = A - B. For example, 1A = 5000 and
            ' 1B = 1200 give 1C = 3800. Row 1 is outside the rows 8-31 range that the 32 totals
            ' add up, but its C still gets a D/E split below. Its A also feeds 7A. Every amount in
            ' this method is read through ShzNullReplace.NDec with False, so each cell's
            ' conversion follows that helper.
            .Item("JigyoKazei1C") = ShzNullReplace.NDec(.Item("JigyoKazei1A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei1B"), False)
            ' Row 3's C is derived here and split into D/E below, like the others. 3A is also
            ' added into 4A further down. Row 3 sits outside the rows summed into the 32 totals,
            ' so its C, D and E reach no total.
            .Item("JigyoKazei3C") = ShzNullReplace.NDec(.Item("JigyoKazei3A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei3B"), False)
            ' Rows 8 through 31 make up the body that the 32 totals add up. Every C assignment
            ' must run before the D/E branch, because each branch line reads the C written here.
            .Item("JigyoKazei8C") = ShzNullReplace.NDec(.Item("JigyoKazei8A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei8B"), False)
            .Item("JigyoKazei9C") = ShzNullReplace.NDec(.Item("JigyoKazei9A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei9B"), False)
            ' Row 10 has no B column, so its C is a plain copy of A. For example, 10A = 400 gives
            ' 10C = 400. This also explains why 32B skips row 10 while 32A and 32C both include
            ' it.
            .Item("JigyoKazei10C") = ShzNullReplace.NDec(.Item("JigyoKazei10A"), False)
            .Item("JigyoKazei11C") = ShzNullReplace.NDec(.Item("JigyoKazei11A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei11B"), False)
            .Item("JigyoKazei12C") = ShzNullReplace.NDec(.Item("JigyoKazei12A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei12B"), False)
            .Item("JigyoKazei13C") = ShzNullReplace.NDec(.Item("JigyoKazei13A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei13B"), False)
            .Item("JigyoKazei14C") = ShzNullReplace.NDec(.Item("JigyoKazei14A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei14B"), False)
            ' Rows 16 and 17 work like row 10: C copies A because there is no B to subtract. For
            ' example, 16A = 250 gives 16C = 250, and that amount then enters 32C as well as 32A.
            .Item("JigyoKazei16C") = ShzNullReplace.NDec(.Item("JigyoKazei16A"), False)
            .Item("JigyoKazei17C") = ShzNullReplace.NDec(.Item("JigyoKazei17A"), False)
            ' Rows 19 onward go back to C = A - B. Rows 15, 18, 22 and 24 are skipped in this run
            ' of C assignments because they have no C cell.
            .Item("JigyoKazei19C") = ShzNullReplace.NDec(.Item("JigyoKazei19A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei19B"), False)
            .Item("JigyoKazei20C") = ShzNullReplace.NDec(.Item("JigyoKazei20A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei20B"), False)
            .Item("JigyoKazei21C") = ShzNullReplace.NDec(.Item("JigyoKazei21A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei21B"), False)
            .Item("JigyoKazei23C") = ShzNullReplace.NDec(.Item("JigyoKazei23A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei23B"), False)
            .Item("JigyoKazei25C") = ShzNullReplace.NDec(.Item("JigyoKazei25A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei25B"), False)
            .Item("JigyoKazei26C") = ShzNullReplace.NDec(.Item("JigyoKazei26A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei26B"), False)
            .Item("JigyoKazei27C") = ShzNullReplace.NDec(.Item("JigyoKazei27A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei27B"), False)
            .Item("JigyoKazei28C") = ShzNullReplace.NDec(.Item("JigyoKazei28A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei28B"), False)
            .Item("JigyoKazei29C") = ShzNullReplace.NDec(.Item("JigyoKazei29A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei29B"), False)
            .Item("JigyoKazei30C") = ShzNullReplace.NDec(.Item("JigyoKazei30A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei30B"), False)
            .Item("JigyoKazei31C") = ShzNullReplace.NDec(.Item("JigyoKazei31A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei31B"), False)

            ' For rows 15, 18, 22 and 24, B is overwritten with A, so any B value that was entered
            ' is discarded. For example, 15A = 200 sets 15B = 200, which adds 200 to both 32A and
            ' 32B. These copies run after the C lines, but that order is harmless because these
            ' rows have no C.
            .Item("JigyoKazei15B") = ShzNullReplace.NDec(.Item("JigyoKazei15A"), False)
            .Item("JigyoKazei18B") = ShzNullReplace.NDec(.Item("JigyoKazei18A"), False)
            .Item("JigyoKazei22B") = ShzNullReplace.NDec(.Item("JigyoKazei22A"), False)
            .Item("JigyoKazei24B") = ShzNullReplace.NDec(.Item("JigyoKazei24A"), False)

            ' The tax-treatment code decides which of D and E is entered and which is derived.
            ' With "1", E is read as entered and D = C - E; any other value, including a blank
            ' code, takes the Else branch, where D is read and E = C - D. Example: C = 1000 and E
            ' = 300 give D = 700. The entered column is never overwritten here.
            If ShzNullReplace.NStr(.Item("JigyoKazeiZeiTekiyoKbn"), False) = "1" Then
                ' With code "1", each D is C minus the entered E. Nothing limits the result, so an
                ' E larger than C gives a negative D. For example, C = 500 and E = 800 give D =
                ' -300, and that amount flows into 32D. Row 1 is derived here too, even though it
                ' is not in 32D.
                .Item("JigyoKazei1D") = ShzNullReplace.NDec(.Item("JigyoKazei1C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei1E"), False)
                .Item("JigyoKazei3D") = ShzNullReplace.NDec(.Item("JigyoKazei3C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei3E"), False)
                .Item("JigyoKazei8D") = ShzNullReplace.NDec(.Item("JigyoKazei8C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei8E"), False)
                .Item("JigyoKazei9D") = ShzNullReplace.NDec(.Item("JigyoKazei9C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei9E"), False)
                ' Row 10's C came from A alone, so here its D works out to 10A - 10E. For example,
                ' 10A = 400 and 10E = 100 give 10D = 300.
                .Item("JigyoKazei10D") = ShzNullReplace.NDec(.Item("JigyoKazei10C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei10E"), False)
                .Item("JigyoKazei11D") = ShzNullReplace.NDec(.Item("JigyoKazei11C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei11E"), False)
                .Item("JigyoKazei12D") = ShzNullReplace.NDec(.Item("JigyoKazei12C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei12E"), False)
                .Item("JigyoKazei13D") = ShzNullReplace.NDec(.Item("JigyoKazei13C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei13E"), False)
                .Item("JigyoKazei14D") = ShzNullReplace.NDec(.Item("JigyoKazei14C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei14E"), False)
                ' Rows 16 and 17 use the same copy-from-A C as row 10. Their D therefore equals A
                ' minus the entered E, with no exempt amount taken off first.
                .Item("JigyoKazei16D") = ShzNullReplace.NDec(.Item("JigyoKazei16C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei16E"), False)
                .Item("JigyoKazei17D") = ShzNullReplace.NDec(.Item("JigyoKazei17C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei17E"), False)
                .Item("JigyoKazei19D") = ShzNullReplace.NDec(.Item("JigyoKazei19C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei19E"), False)
                .Item("JigyoKazei20D") = ShzNullReplace.NDec(.Item("JigyoKazei20C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei20E"), False)
                .Item("JigyoKazei21D") = ShzNullReplace.NDec(.Item("JigyoKazei21C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei21E"), False)
                .Item("JigyoKazei23D") = ShzNullReplace.NDec(.Item("JigyoKazei23C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei23E"), False)
                .Item("JigyoKazei25D") = ShzNullReplace.NDec(.Item("JigyoKazei25C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei25E"), False)
                .Item("JigyoKazei26D") = ShzNullReplace.NDec(.Item("JigyoKazei26C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei26E"), False)
                .Item("JigyoKazei27D") = ShzNullReplace.NDec(.Item("JigyoKazei27C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei27E"), False)
                .Item("JigyoKazei28D") = ShzNullReplace.NDec(.Item("JigyoKazei28C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei28E"), False)
                .Item("JigyoKazei29D") = ShzNullReplace.NDec(.Item("JigyoKazei29C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei29E"), False)
                .Item("JigyoKazei30D") = ShzNullReplace.NDec(.Item("JigyoKazei30C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei30E"), False)
                .Item("JigyoKazei31D") = ShzNullReplace.NDec(.Item("JigyoKazei31C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei31E"), False)
            Else
                ' In the Else branch the roles are swapped: E is derived as C minus the entered D.
                ' For example, C = 1000 and D = 250 give E = 750. As in the other branch, the
                ' result can be negative when D is larger than C.
                .Item("JigyoKazei1E") = ShzNullReplace.NDec(.Item("JigyoKazei1C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei1D"), False)
                .Item("JigyoKazei3E") = ShzNullReplace.NDec(.Item("JigyoKazei3C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei3D"), False)
                .Item("JigyoKazei8E") = ShzNullReplace.NDec(.Item("JigyoKazei8C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei8D"), False)
                .Item("JigyoKazei9E") = ShzNullReplace.NDec(.Item("JigyoKazei9C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei9D"), False)
                ' Row 10's E becomes 10A - 10D here, because 10C holds A unchanged. For example,
                ' 10A = 400 and 10D = 150 give 10E = 250.
                .Item("JigyoKazei10E") = ShzNullReplace.NDec(.Item("JigyoKazei10C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei10D"), False)
                .Item("JigyoKazei11E") = ShzNullReplace.NDec(.Item("JigyoKazei11C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei11D"), False)
                .Item("JigyoKazei12E") = ShzNullReplace.NDec(.Item("JigyoKazei12C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei12D"), False)
                .Item("JigyoKazei13E") = ShzNullReplace.NDec(.Item("JigyoKazei13C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei13D"), False)
                .Item("JigyoKazei14E") = ShzNullReplace.NDec(.Item("JigyoKazei14C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei14D"), False)
                .Item("JigyoKazei16E") = ShzNullReplace.NDec(.Item("JigyoKazei16C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei16D"), False)
                .Item("JigyoKazei17E") = ShzNullReplace.NDec(.Item("JigyoKazei17C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei17D"), False)
                .Item("JigyoKazei19E") = ShzNullReplace.NDec(.Item("JigyoKazei19C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei19D"), False)
                .Item("JigyoKazei20E") = ShzNullReplace.NDec(.Item("JigyoKazei20C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei20D"), False)
                .Item("JigyoKazei21E") = ShzNullReplace.NDec(.Item("JigyoKazei21C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei21D"), False)
                .Item("JigyoKazei23E") = ShzNullReplace.NDec(.Item("JigyoKazei23C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei23D"), False)
                .Item("JigyoKazei25E") = ShzNullReplace.NDec(.Item("JigyoKazei25C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei25D"), False)
                .Item("JigyoKazei26E") = ShzNullReplace.NDec(.Item("JigyoKazei26C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei26D"), False)
                .Item("JigyoKazei27E") = ShzNullReplace.NDec(.Item("JigyoKazei27C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei27D"), False)
                .Item("JigyoKazei28E") = ShzNullReplace.NDec(.Item("JigyoKazei28C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei28D"), False)
                .Item("JigyoKazei29E") = ShzNullReplace.NDec(.Item("JigyoKazei29C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei29D"), False)
                .Item("JigyoKazei30E") = ShzNullReplace.NDec(.Item("JigyoKazei30C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei30D"), False)
                .Item("JigyoKazei31E") = ShzNullReplace.NDec(.Item("JigyoKazei31C"), False) - ShzNullReplace.NDec(.Item("JigyoKazei31D"), False)
            End If

            ' Rows 2 and 5 have only an A column. Their values are read as entered and used only
            ' in this A-column chain. Here, 4A = 2A + 3A; for example, 2A = 100 and 3A = 50 give
            ' 4A = 150.
            .Item("JigyoKazei4A") = ShzNullReplace.NDec(.Item("JigyoKazei2A"), False) + _
                                    ShzNullReplace.NDec(.Item("JigyoKazei3A"), False)
            ' 6A reads the 4A written on the line just above. Moving this line before that one
            ' would subtract from the old stored 4A instead. For example, 4A = 150 and 5A = 30
            ' give 6A = 120.
            .Item("JigyoKazei6A") = ShzNullReplace.NDec(.Item("JigyoKazei4A"), False) - _
                                    ShzNullReplace.NDec(.Item("JigyoKazei5A"), False)
            ' 7A depends on 6A, and 6A depends on 4A, so the three lines must stay in this order.
            ' For example, 1A = 5000 and 6A = 120 give 7A = 4880. This uses the same 1A that fed
            ' 1C above.
            .Item("JigyoKazei7A") = ShzNullReplace.NDec(.Item("JigyoKazei1A"), False) - _
                                    ShzNullReplace.NDec(.Item("JigyoKazei6A"), False)

            ' The A total covers every row from 8 to 31. This includes rows 15, 18, 22 and 24,
            ' whose amounts appear in B but not in C, D or E.
            .Item("JigyoKazei32A") = _
                    ShzNullReplace.NDec(.Item("JigyoKazei8A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei9A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei10A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei11A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei12A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei13A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei14A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei15A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei16A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei17A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei18A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei19A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei20A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei21A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei22A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei23A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei24A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei25A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei26A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei27A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei28A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei29A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei30A"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei31A"), False)
            ' Rows 10, 16 and 17 are left out of 32B because they have no B column. Rows 15, 18,
            ' 22 and 24 are included through the B values copied from A above.
            .Item("JigyoKazei32B") = _
                    ShzNullReplace.NDec(.Item("JigyoKazei8B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei9B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei11B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei12B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei13B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei14B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei15B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei18B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei19B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei20B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei21B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei22B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei23B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei24B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei25B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei26B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei27B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei28B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei29B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei30B"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei31B"), False)
            ' The C, D and E totals skip rows 15, 18, 22 and 24, since those rows only have A and
            ' B. The 32A total, by contrast, includes them. So 32A - 32B equals 32C only if each
            ' row's C still equals its A minus B when this runs.
            .Item("JigyoKazei32C") = _
                    ShzNullReplace.NDec(.Item("JigyoKazei8C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei9C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei10C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei11C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei12C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei13C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei14C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei16C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei17C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei19C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei20C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei21C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei23C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei25C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei26C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei27C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei28C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei29C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei30C"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei31C"), False)
            ' These totals are built from D and E values that were just set by the branch above.
            ' That branch must therefore run before these sums.
            .Item("JigyoKazei32D") = _
                    ShzNullReplace.NDec(.Item("JigyoKazei8D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei9D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei10D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei11D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei12D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei13D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei14D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei16D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei17D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei19D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei20D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei21D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei23D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei25D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei26D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei27D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei28D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei29D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei30D"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei31D"), False)
            ' 32E adds E over the same rows as 32D, leaving out rows 1 and 3. Under code "1" it
            ' totals the E values as entered. Otherwise it totals the E values the Else branch
            ' just derived.
            .Item("JigyoKazei32E") = _
                    ShzNullReplace.NDec(.Item("JigyoKazei8E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei9E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei10E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei11E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei12E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei13E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei14E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei16E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei17E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei19E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei20E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei21E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei23E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei25E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei26E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei27E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei28E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei29E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei30E"), False) + _
                    ShzNullReplace.NDec(.Item("JigyoKazei31E"), False)

            ' 33A is computed last in the block because it reads both 7A and 32A, which are
            ' written earlier. For example, 7A = 4880 and 32A = 3000 give 33A = 1880. If 32A is
            ' larger than 7A, the result is negative.
            .Item("JigyoKazei33A") = ShzNullReplace.NDec(.Item("JigyoKazei7A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei32A"), False)

        End With

        ' The bounds check runs last, so every derived value is checked too, including 33A and the
        ' column totals. The range is plus or minus 14 nines, applied to every column of the
        ' table. Whatever the check returns replaces the dataset passed in.
        ds = DatasetLimitCheck(ds, "T_Shz8perJigyoKazei", _
                    99999999999999D, _
                    -99999999999999D)
        ' The object returned is the one DatasetLimitCheck handed back, since ds was reassigned to
        ' it. Callers should use this return value rather than rely on the instance they passed
        ' in.
        Return ds
    End Function

End Class
