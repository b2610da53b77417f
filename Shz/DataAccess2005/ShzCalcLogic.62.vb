' Fills the derived amounts of the first row of table T_ShzVR060KazeiJigyo in place and returns
' the dataset. For each numbered row it sets column C to A minus B and column F to C minus the D,
' E and G deductions, and it copies A into B for rows 15, 18, 22 and 24. Row 32 then sums rows 8
' through 31 column by column, row 33 subtracts that subtotal from 7A, and row 34 adds row 3 to
' the subtotal. Each step reads cells that earlier steps wrote, so the order of the blocks
' matters. Finally the table goes through DatasetLimitCheck with bounds of plus and minus
' 99999999999999.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Shz.Data2005.ShzNullReplace

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' 主 計算
    ''' </summary>
    ''' <remarks>
    ''' 事業所得（その十一）計算内容 N Calc_JIGYO
    ''' </remarks>
    Public Function ShzVR060KazeiJigyo(userContext As UserContextData, ByVal ds As DataSet) As DataSet

        ' If the table is missing, the dataset comes back untouched and DatasetLimitCheck is not
        ' called either.
        If (ds.Tables.Contains("T_ShzVR060KazeiJigyo")) = False Then
            Return ds
        End If

        ' The table must hold at least one row. Only Rows(0) is computed, and any further rows are
        ' left as they are. Each cell is read through NDec(..., False) before arithmetic, so how
        ' NDec treats an empty or DBNull cell decides what that cell contributes.
        With ds.Tables("T_ShzVR060KazeiJigyo").Rows(0)

            ' C is A minus B, for example 1A = 500 and 1B = 120 give 1C = 380. Rows 2, 4 to 7, 15,
            ' 18, 22 and 24 get no C here.
            .Item("JigyoKazei1C") = NDec(.Item("JigyoKazei1A"), False) - NDec(.Item("JigyoKazei1B"), False)
            .Item("JigyoKazei3C") = NDec(.Item("JigyoKazei3A"), False) - NDec(.Item("JigyoKazei3B"), False)
            .Item("JigyoKazei8C") = NDec(.Item("JigyoKazei8A"), False) - NDec(.Item("JigyoKazei8B"), False)
            .Item("JigyoKazei9C") = NDec(.Item("JigyoKazei9A"), False) - NDec(.Item("JigyoKazei9B"), False)
            ' Rows 10, 16 and 17 copy A straight into C with no B subtracted. Their B cells also
            ' stay out of the 32B total below.
            .Item("JigyoKazei10C") = NDec(.Item("JigyoKazei10A"), False)
            .Item("JigyoKazei11C") = NDec(.Item("JigyoKazei11A"), False) - NDec(.Item("JigyoKazei11B"), False)
            .Item("JigyoKazei12C") = NDec(.Item("JigyoKazei12A"), False) - NDec(.Item("JigyoKazei12B"), False)
            .Item("JigyoKazei13C") = NDec(.Item("JigyoKazei13A"), False) - NDec(.Item("JigyoKazei13B"), False)
            .Item("JigyoKazei14C") = NDec(.Item("JigyoKazei14A"), False) - NDec(.Item("JigyoKazei14B"), False)
            .Item("JigyoKazei16C") = NDec(.Item("JigyoKazei16A"), False)
            .Item("JigyoKazei17C") = NDec(.Item("JigyoKazei17A"), False)
            .Item("JigyoKazei19C") = NDec(.Item("JigyoKazei19A"), False) - NDec(.Item("JigyoKazei19B"), False)
            .Item("JigyoKazei20C") = NDec(.Item("JigyoKazei20A"), False) - NDec(.Item("JigyoKazei20B"), False)
            .Item("JigyoKazei21C") = NDec(.Item("JigyoKazei21A"), False) - NDec(.Item("JigyoKazei21B"), False)
            .Item("JigyoKazei23C") = NDec(.Item("JigyoKazei23A"), False) - NDec(.Item("JigyoKazei23B"), False)
            .Item("JigyoKazei25C") = NDec(.Item("JigyoKazei25A"), False) - NDec(.Item("JigyoKazei25B"), False)
            .Item("JigyoKazei26C") = NDec(.Item("JigyoKazei26A"), False) - NDec(.Item("JigyoKazei26B"), False)
            .Item("JigyoKazei27C") = NDec(.Item("JigyoKazei27A"), False) - NDec(.Item("JigyoKazei27B"), False)
            .Item("JigyoKazei28C") = NDec(.Item("JigyoKazei28A"), False) - NDec(.Item("JigyoKazei28B"), False)
            .Item("JigyoKazei29C") = NDec(.Item("JigyoKazei29A"), False) - NDec(.Item("JigyoKazei29B"), False)
            .Item("JigyoKazei30C") = NDec(.Item("JigyoKazei30A"), False) - NDec(.Item("JigyoKazei30B"), False)
            .Item("JigyoKazei31C") = NDec(.Item("JigyoKazei31A"), False) - NDec(.Item("JigyoKazei31B"), False)

            ' These four rows take B equal to A and get no C or F. This block must run before the
            ' 32B sum, which adds 15B, 18B, 22B and 24B.
            .Item("JigyoKazei15B") = NDec(.Item("JigyoKazei15A"), False)
            .Item("JigyoKazei18B") = NDec(.Item("JigyoKazei18A"), False)
            .Item("JigyoKazei22B") = NDec(.Item("JigyoKazei22A"), False)
            .Item("JigyoKazei24B") = NDec(.Item("JigyoKazei24A"), False)

            ' F is C minus the deductions, so every C must already be set above. Rows 1, 8 to 11,
            ' 16, 20, 21 and 23 subtract one cell (D for row 1, G for the rest). Rows 3, 12 to 14,
            ' 17, 19 and 25 to 31 subtract D, E and G.
            .Item("JigyoKazei1F") = NDec(.Item("JigyoKazei1C"), False) - NDec(.Item("JigyoKazei1D"), False)
            .Item("JigyoKazei3F") = NDec(.Item("JigyoKazei3C"), False) - NDec(.Item("JigyoKazei3D"), False) - NDec(.Item("JigyoKazei3E"), False) - NDec(.Item("JigyoKazei3G"), False)
            .Item("JigyoKazei8F") = NDec(.Item("JigyoKazei8C"), False) - NDec(.Item("JigyoKazei8G"), False)
            .Item("JigyoKazei9F") = NDec(.Item("JigyoKazei9C"), False) - NDec(.Item("JigyoKazei9G"), False)
            .Item("JigyoKazei10F") = NDec(.Item("JigyoKazei10C"), False) - NDec(.Item("JigyoKazei10G"), False)
            .Item("JigyoKazei11F") = NDec(.Item("JigyoKazei11C"), False) - NDec(.Item("JigyoKazei11G"), False)


            ' Example with four terms: 12C = 380, 12D = 50, 12E = 30 and 12G = 0 give 12F = 300.
            ' D, E and G are read as inputs and are not computed anywhere in this method.
            .Item("JigyoKazei12F") = NDec(.Item("JigyoKazei12C"), False) - NDec(.Item("JigyoKazei12D"), False) - NDec(.Item("JigyoKazei12E"), False) - NDec(.Item("JigyoKazei12G"), False)
            .Item("JigyoKazei13F") = NDec(.Item("JigyoKazei13C"), False) - NDec(.Item("JigyoKazei13D"), False) - NDec(.Item("JigyoKazei13E"), False) - NDec(.Item("JigyoKazei13G"), False)
            .Item("JigyoKazei14F") = NDec(.Item("JigyoKazei14C"), False) - NDec(.Item("JigyoKazei14D"), False) - NDec(.Item("JigyoKazei14E"), False) - NDec(.Item("JigyoKazei14G"), False)
            .Item("JigyoKazei16F") = NDec(.Item("JigyoKazei16C"), False) - NDec(.Item("JigyoKazei16G"), False)
            .Item("JigyoKazei17F") = NDec(.Item("JigyoKazei17C"), False) - NDec(.Item("JigyoKazei17D"), False) - NDec(.Item("JigyoKazei17E"), False) - NDec(.Item("JigyoKazei17G"), False)
            .Item("JigyoKazei19F") = NDec(.Item("JigyoKazei19C"), False) - NDec(.Item("JigyoKazei19D"), False) - NDec(.Item("JigyoKazei19E"), False) - NDec(.Item("JigyoKazei19G"), False)
            .Item("JigyoKazei20F") = NDec(.Item("JigyoKazei20C"), False) - NDec(.Item("JigyoKazei20G"), False)
            .Item("JigyoKazei21F") = NDec(.Item("JigyoKazei21C"), False) - NDec(.Item("JigyoKazei21G"), False)
            .Item("JigyoKazei23F") = NDec(.Item("JigyoKazei23C"), False) - NDec(.Item("JigyoKazei23G"), False)
            .Item("JigyoKazei25F") = NDec(.Item("JigyoKazei25C"), False) - NDec(.Item("JigyoKazei25D"), False) - NDec(.Item("JigyoKazei25E"), False) - NDec(.Item("JigyoKazei25G"), False)
            .Item("JigyoKazei26F") = NDec(.Item("JigyoKazei26C"), False) - NDec(.Item("JigyoKazei26D"), False) - NDec(.Item("JigyoKazei26E"), False) - NDec(.Item("JigyoKazei26G"), False)
            .Item("JigyoKazei27F") = NDec(.Item("JigyoKazei27C"), False) - NDec(.Item("JigyoKazei27D"), False) - NDec(.Item("JigyoKazei27E"), False) - NDec(.Item("JigyoKazei27G"), False)
            .Item("JigyoKazei28F") = NDec(.Item("JigyoKazei28C"), False) - NDec(.Item("JigyoKazei28D"), False) - NDec(.Item("JigyoKazei28E"), False) - NDec(.Item("JigyoKazei28G"), False)
            .Item("JigyoKazei29F") = NDec(.Item("JigyoKazei29C"), False) - NDec(.Item("JigyoKazei29D"), False) - NDec(.Item("JigyoKazei29E"), False) - NDec(.Item("JigyoKazei29G"), False)
            .Item("JigyoKazei30F") = NDec(.Item("JigyoKazei30C"), False) - NDec(.Item("JigyoKazei30D"), False) - NDec(.Item("JigyoKazei30E"), False) - NDec(.Item("JigyoKazei30G"), False)
            .Item("JigyoKazei31F") = NDec(.Item("JigyoKazei31C"), False) - NDec(.Item("JigyoKazei31D"), False) - NDec(.Item("JigyoKazei31E"), False) - NDec(.Item("JigyoKazei31G"), False)

            ' This chain must run in this order, because each line reads the previous result. With
            ' 1A = 1000, 2A = 100, 3A = 200 and 5A = 50, it gives 4A = 300, then 6A = 250, then 7A
            ' = 750.
            .Item("JigyoKazei4A") = NDec(.Item("JigyoKazei2A"), False) + NDec(.Item("JigyoKazei3A"), False)
            .Item("JigyoKazei6A") = NDec(.Item("JigyoKazei4A"), False) - NDec(.Item("JigyoKazei5A"), False)
            .Item("JigyoKazei7A") = NDec(.Item("JigyoKazei1A"), False) - NDec(.Item("JigyoKazei6A"), False)

            ' 32A adds the A cells of every row from 8 through 31, including rows 15, 18, 22 and
            ' 24, which have no C. Row 1 and rows 2 to 7 are not part of any row 32 total.
            .Item("JigyoKazei32A") = NDec(.Item("JigyoKazei8A"), False) + NDec(.Item("JigyoKazei9A"), False) + NDec(.Item("JigyoKazei10A"), False) + NDec(.Item("JigyoKazei11A"), False) + NDec(.Item("JigyoKazei12A"), False) + NDec(.Item("JigyoKazei13A"), False) + NDec(.Item("JigyoKazei14A"), False) + NDec(.Item("JigyoKazei15A"), False) + NDec(.Item("JigyoKazei16A"), False) + NDec(.Item("JigyoKazei17A"), False) + NDec(.Item("JigyoKazei18A"), False) + NDec(.Item("JigyoKazei19A"), False) + NDec(.Item("JigyoKazei20A"), False) + NDec(.Item("JigyoKazei21A"), False) + NDec(.Item("JigyoKazei22A"), False) + NDec(.Item("JigyoKazei23A"), False) + NDec(.Item("JigyoKazei24A"), False) + NDec(.Item("JigyoKazei25A"), False) + NDec(.Item("JigyoKazei26A"), False) + NDec(.Item("JigyoKazei27A"), False) + NDec(.Item("JigyoKazei28A"), False) + NDec(.Item("JigyoKazei29A"), False) + NDec(.Item("JigyoKazei30A"), False) + NDec(.Item("JigyoKazei31A"), False)
            ' 32B leaves out 10B, 16B and 17B, matching the rows whose C ignores B. It does
            ' include the four B cells copied from A just above.
            .Item("JigyoKazei32B") = NDec(.Item("JigyoKazei8B"), False) + NDec(.Item("JigyoKazei9B"), False) + NDec(.Item("JigyoKazei11B"), False) + NDec(.Item("JigyoKazei12B"), False) + NDec(.Item("JigyoKazei13B"), False) + NDec(.Item("JigyoKazei14B"), False) + NDec(.Item("JigyoKazei15B"), False) + NDec(.Item("JigyoKazei18B"), False) + NDec(.Item("JigyoKazei19B"), False) + NDec(.Item("JigyoKazei20B"), False) + NDec(.Item("JigyoKazei21B"), False) + NDec(.Item("JigyoKazei22B"), False) + NDec(.Item("JigyoKazei23B"), False) + NDec(.Item("JigyoKazei24B"), False) + NDec(.Item("JigyoKazei25B"), False) + NDec(.Item("JigyoKazei26B"), False) + NDec(.Item("JigyoKazei27B"), False) + NDec(.Item("JigyoKazei28B"), False) + NDec(.Item("JigyoKazei29B"), False) + NDec(.Item("JigyoKazei30B"), False) + NDec(.Item("JigyoKazei31B"), False)
            ' 32C, 32F and 32G add only the rows that have C and F cells, which skips 15, 18, 22
            ' and 24. The F cells must already be filled by the block above.
            .Item("JigyoKazei32C") = NDec(.Item("JigyoKazei8C"), False) + NDec(.Item("JigyoKazei9C"), False) + NDec(.Item("JigyoKazei10C"), False) + NDec(.Item("JigyoKazei11C"), False) + NDec(.Item("JigyoKazei12C"), False) + NDec(.Item("JigyoKazei13C"), False) + NDec(.Item("JigyoKazei14C"), False) + NDec(.Item("JigyoKazei16C"), False) + NDec(.Item("JigyoKazei17C"), False) + NDec(.Item("JigyoKazei19C"), False) + NDec(.Item("JigyoKazei20C"), False) + NDec(.Item("JigyoKazei21C"), False) + NDec(.Item("JigyoKazei23C"), False) + NDec(.Item("JigyoKazei25C"), False) + NDec(.Item("JigyoKazei26C"), False) + NDec(.Item("JigyoKazei27C"), False) + NDec(.Item("JigyoKazei28C"), False) + NDec(.Item("JigyoKazei29C"), False) + NDec(.Item("JigyoKazei30C"), False) + NDec(.Item("JigyoKazei31C"), False)
            ' 32D and 32E cover only the rows whose F subtracts D and E (rows 12 to 14, 17, 19 and
            ' 25 to 31). Row 3 is left out here and is added later in row 34.
            .Item("JigyoKazei32D") = NDec(.Item("JigyoKazei12D"), False) + NDec(.Item("JigyoKazei13D"), False) + NDec(.Item("JigyoKazei14D"), False) + NDec(.Item("JigyoKazei17D"), False) + NDec(.Item("JigyoKazei19D"), False) + NDec(.Item("JigyoKazei25D"), False) + NDec(.Item("JigyoKazei26D"), False) + NDec(.Item("JigyoKazei27D"), False) + NDec(.Item("JigyoKazei28D"), False) + NDec(.Item("JigyoKazei29D"), False) + NDec(.Item("JigyoKazei30D"), False) + NDec(.Item("JigyoKazei31D"), False)
            .Item("JigyoKazei32E") = NDec(.Item("JigyoKazei12E"), False) + NDec(.Item("JigyoKazei13E"), False) + NDec(.Item("JigyoKazei14E"), False) + NDec(.Item("JigyoKazei17E"), False) + NDec(.Item("JigyoKazei19E"), False) + NDec(.Item("JigyoKazei25E"), False) + NDec(.Item("JigyoKazei26E"), False) + NDec(.Item("JigyoKazei27E"), False) + NDec(.Item("JigyoKazei28E"), False) + NDec(.Item("JigyoKazei29E"), False) + NDec(.Item("JigyoKazei30E"), False) + NDec(.Item("JigyoKazei31E"), False)
            .Item("JigyoKazei32F") = NDec(.Item("JigyoKazei8F"), False) + NDec(.Item("JigyoKazei9F"), False) + NDec(.Item("JigyoKazei10F"), False) + NDec(.Item("JigyoKazei11F"), False) + NDec(.Item("JigyoKazei12F"), False) + NDec(.Item("JigyoKazei13F"), False) + NDec(.Item("JigyoKazei14F"), False) + NDec(.Item("JigyoKazei16F"), False) + NDec(.Item("JigyoKazei17F"), False) + NDec(.Item("JigyoKazei19F"), False) + NDec(.Item("JigyoKazei20F"), False) + NDec(.Item("JigyoKazei21F"), False) + NDec(.Item("JigyoKazei23F"), False) + NDec(.Item("JigyoKazei25F"), False) + NDec(.Item("JigyoKazei26F"), False) + NDec(.Item("JigyoKazei27F"), False) + NDec(.Item("JigyoKazei28F"), False) + NDec(.Item("JigyoKazei29F"), False) + NDec(.Item("JigyoKazei30F"), False) + NDec(.Item("JigyoKazei31F"), False)
            .Item("JigyoKazei32G") = NDec(.Item("JigyoKazei8G"), False) + NDec(.Item("JigyoKazei9G"), False) + NDec(.Item("JigyoKazei10G"), False) + NDec(.Item("JigyoKazei11G"), False) + NDec(.Item("JigyoKazei12G"), False) + NDec(.Item("JigyoKazei13G"), False) + NDec(.Item("JigyoKazei14G"), False) + NDec(.Item("JigyoKazei16G"), False) + NDec(.Item("JigyoKazei17G"), False) + NDec(.Item("JigyoKazei19G"), False) + NDec(.Item("JigyoKazei20G"), False) + NDec(.Item("JigyoKazei21G"), False) + NDec(.Item("JigyoKazei23G"), False) + NDec(.Item("JigyoKazei25G"), False) + NDec(.Item("JigyoKazei26G"), False) + NDec(.Item("JigyoKazei27G"), False) + NDec(.Item("JigyoKazei28G"), False) + NDec(.Item("JigyoKazei29G"), False) + NDec(.Item("JigyoKazei30G"), False) + NDec(.Item("JigyoKazei31G"), False)

            ' This needs both 7A and 32A from earlier. Continuing the example, 7A = 750 and 32A =
            ' 400 give 33A = 350. No other column of row 33 is set.
            .Item("JigyoKazei33A") = NDec(.Item("JigyoKazei7A"), False) - NDec(.Item("JigyoKazei32A"), False)


            ' Row 34 is row 3 plus the row 32 subtotal, column by column, for A and for C through
            ' G. There is no 34B because row 3 B is never combined with 32B here.
            .Item("JigyoKazei34A") = NDec(.Item("JigyoKazei3A"), False) + NDec(.Item("JigyoKazei32A"), False)
            .Item("JigyoKazei34C") = NDec(.Item("JigyoKazei3C"), False) + NDec(.Item("JigyoKazei32C"), False)
            ' 3D and 3E are taken as input in both places they are used: in 3F and here. Changing
            ' them means changing both 34F and 34D or 34E together.
            .Item("JigyoKazei34D") = NDec(.Item("JigyoKazei3D"), False) + NDec(.Item("JigyoKazei32D"), False)
            .Item("JigyoKazei34E") = NDec(.Item("JigyoKazei3E"), False) + NDec(.Item("JigyoKazei32E"), False)
            .Item("JigyoKazei34F") = NDec(.Item("JigyoKazei3F"), False) + NDec(.Item("JigyoKazei32F"), False)
            .Item("JigyoKazei34G") = NDec(.Item("JigyoKazei3G"), False) + NDec(.Item("JigyoKazei32G"), False)

        End With

        '項目チェック
        ds = Me.DatasetLimitCheck(ds, "T_ShzVR060KazeiJigyo", 99999999999999D, -99999999999999D)

        ' The caller gets back whatever DatasetLimitCheck returned, which need not be the same
        ' object that was passed in. The check runs after every derived cell is written, so
        ' computed totals such as 32A and 34F are among the values it receives along with the
        ' bounds.
        Return ds
    End Function


End Class
