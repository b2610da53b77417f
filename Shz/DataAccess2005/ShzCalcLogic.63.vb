Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Computes the agricultural income worksheet on the single row of T_ShzVR060KazeiNogyo,
    ''' writing the results into the passed DataSet and returning it. If the table is absent, the
    ''' DataSet comes back untouched and no limit check runs.
    ''' </summary>
    Public Function ShzVR060KazeiNogyo( _
        ByVal userContext As Framework.Data.UserContextData, _
        ByVal ds As DataSet _
    ) As DataSet

        '/* ============================================================================
        '/* 農業所得用
        '/* ----------------------------------------------------------------------------

        If ds.Tables.Contains("T_ShzVR060KazeiNogyo") = False Then
            '該当テーブルが存在しないので処理しない
            Return ds
        End If

        ' Only the first row is computed. The table must hold at least one row, since Rows(0)
        ' throws on an empty table, and every column named below must exist in it.
        Dim row As DataRow
        ' The row belongs to the table inside the DataSet the caller passed in, so every
        ' assignment below changes the caller's DataSet directly, even before the function returns
        ' it. Each operand is read through ShzNullReplace.NDec with False before any arithmetic is
        ' done on it.
        row = ds.Tables("T_ShzVR060KazeiNogyo").Rows(0)

        ' C is A minus B for lines that have a B column. It is a plain copy of A otherwise.
        row("NogyoKazei1C") = ShzNullReplace.NDec(row("NogyoKazei1A"), False) - ShzNullReplace.NDec(row("NogyoKazei1B"), False)
        row("NogyoKazei2KajiC") = ShzNullReplace.NDec(row("NogyoKazei2KajiA"), False)
        row("NogyoKazei2JigyoC") = ShzNullReplace.NDec(row("NogyoKazei2JigyoA"), False) - ShzNullReplace.NDec(row("NogyoKazei2JigyoB"), False)
        row("NogyoKazei3C") = ShzNullReplace.NDec(row("NogyoKazei3A"), False) - ShzNullReplace.NDec(row("NogyoKazei3B"), False)
        row("NogyoKazei8C") = ShzNullReplace.NDec(row("NogyoKazei8A"), False) - ShzNullReplace.NDec(row("NogyoKazei8B"), False)
        row("NogyoKazei9C") = ShzNullReplace.NDec(row("NogyoKazei9A"), False) - ShzNullReplace.NDec(row("NogyoKazei9B"), False)
        row("NogyoKazei10C") = ShzNullReplace.NDec(row("NogyoKazei10A"), False) - ShzNullReplace.NDec(row("NogyoKazei10B"), False)
        row("NogyoKazei11C") = ShzNullReplace.NDec(row("NogyoKazei11A"), False) - ShzNullReplace.NDec(row("NogyoKazei11B"), False)
        row("NogyoKazei12C") = ShzNullReplace.NDec(row("NogyoKazei12A"), False) - ShzNullReplace.NDec(row("NogyoKazei12B"), False)
        row("NogyoKazei13C") = ShzNullReplace.NDec(row("NogyoKazei13A"), False)
        row("NogyoKazei14C") = ShzNullReplace.NDec(row("NogyoKazei14A"), False)
        row("NogyoKazei15C") = ShzNullReplace.NDec(row("NogyoKazei15A"), False)
        row("NogyoKazei16C") = ShzNullReplace.NDec(row("NogyoKazei16A"), False)
        row("NogyoKazei17C") = ShzNullReplace.NDec(row("NogyoKazei17A"), False) - ShzNullReplace.NDec(row("NogyoKazei17B"), False)
        row("NogyoKazei18C") = ShzNullReplace.NDec(row("NogyoKazei18A"), False)
        row("NogyoKazei21C") = ShzNullReplace.NDec(row("NogyoKazei21A"), False) - ShzNullReplace.NDec(row("NogyoKazei21B"), False)
        row("NogyoKazei22C") = ShzNullReplace.NDec(row("NogyoKazei22A"), False) - ShzNullReplace.NDec(row("NogyoKazei22B"), False)
        row("NogyoKazei24C") = ShzNullReplace.NDec(row("NogyoKazei24A"), False) - ShzNullReplace.NDec(row("NogyoKazei24B"), False)
        row("NogyoKazei25C") = ShzNullReplace.NDec(row("NogyoKazei25A"), False) - ShzNullReplace.NDec(row("NogyoKazei25B"), False)
        row("NogyoKazei27C") = ShzNullReplace.NDec(row("NogyoKazei27A"), False) - ShzNullReplace.NDec(row("NogyoKazei27B"), False)
        row("NogyoKazei28C") = ShzNullReplace.NDec(row("NogyoKazei28A"), False) - ShzNullReplace.NDec(row("NogyoKazei28B"), False)
        row("NogyoKazei29C") = ShzNullReplace.NDec(row("NogyoKazei29A"), False) - ShzNullReplace.NDec(row("NogyoKazei29B"), False)
        row("NogyoKazei30C") = ShzNullReplace.NDec(row("NogyoKazei30A"), False) - ShzNullReplace.NDec(row("NogyoKazei30B"), False)

        row("NogyoKazei19B") = ShzNullReplace.NDec(row("NogyoKazei19A"), False)
        row("NogyoKazei20B") = ShzNullReplace.NDec(row("NogyoKazei20A"), False)
        row("NogyoKazei23B") = ShzNullReplace.NDec(row("NogyoKazei23A"), False)
        row("NogyoKazei26B") = ShzNullReplace.NDec(row("NogyoKazei26A"), False)

        ' The F column subtracts from the C values written just above, so this block must stay
        ' after the C block. Moved earlier, it would read the C values stored before this call.
        row("NogyoKazei1F") = ShzNullReplace.NDec(row("NogyoKazei1C"), False) - ShzNullReplace.NDec(row("NogyoKazei1D"), False)
        ' 2KajiF takes the C copied from 2KajiA earlier in this call, so here F comes to 2KajiA
        ' minus 2KajiD.
        row("NogyoKazei2KajiF") = ShzNullReplace.NDec(row("NogyoKazei2KajiC"), False) - ShzNullReplace.NDec(row("NogyoKazei2KajiD"), False)
        row("NogyoKazei2JigyoF") = ShzNullReplace.NDec(row("NogyoKazei2JigyoC"), False) - ShzNullReplace.NDec(row("NogyoKazei2JigyoD"), False)
        row("NogyoKazei3F") = ShzNullReplace.NDec(row("NogyoKazei3C"), False) - ShzNullReplace.NDec(row("NogyoKazei3D"), False)
        row("NogyoKazeiMiseiF") = ShzNullReplace.NDec(row("NogyoKazeiMiseiC"), False) - ShzNullReplace.NDec(row("NogyoKazeiMiseiD"), False)
        row("NogyoKazei8F") = ShzNullReplace.NDec(row("NogyoKazei8C"), False) - ShzNullReplace.NDec(row("NogyoKazei8G"), False)
        ' Worked case: 9C 1000, 9D 100, 9E 50 and 9G 20 give 9F 1000 - 100 - 50 - 20 = 830.
        row("NogyoKazei9F") = ShzNullReplace.NDec(row("NogyoKazei9C"), False) - ShzNullReplace.NDec(row("NogyoKazei9D"), False) - ShzNullReplace.NDec(row("NogyoKazei9E"), False) - ShzNullReplace.NDec(row("NogyoKazei9G"), False)
        row("NogyoKazei10F") = ShzNullReplace.NDec(row("NogyoKazei10C"), False) - ShzNullReplace.NDec(row("NogyoKazei10G"), False)
        row("NogyoKazei11F") = ShzNullReplace.NDec(row("NogyoKazei11C"), False) - ShzNullReplace.NDec(row("NogyoKazei11D"), False) - ShzNullReplace.NDec(row("NogyoKazei11E"), False) - ShzNullReplace.NDec(row("NogyoKazei11G"), False)
        row("NogyoKazei12F") = ShzNullReplace.NDec(row("NogyoKazei12C"), False) - ShzNullReplace.NDec(row("NogyoKazei12D"), False) - ShzNullReplace.NDec(row("NogyoKazei12E"), False) - ShzNullReplace.NDec(row("NogyoKazei12G"), False)
        row("NogyoKazei13F") = ShzNullReplace.NDec(row("NogyoKazei13C"), False) - ShzNullReplace.NDec(row("NogyoKazei13G"), False)
        row("NogyoKazei14F") = ShzNullReplace.NDec(row("NogyoKazei14C"), False) - ShzNullReplace.NDec(row("NogyoKazei14G"), False)
        row("NogyoKazei15F") = ShzNullReplace.NDec(row("NogyoKazei15C"), False) - ShzNullReplace.NDec(row("NogyoKazei15G"), False)
        row("NogyoKazei16F") = ShzNullReplace.NDec(row("NogyoKazei16C"), False) - ShzNullReplace.NDec(row("NogyoKazei16G"), False)
        row("NogyoKazei17F") = ShzNullReplace.NDec(row("NogyoKazei17C"), False) - ShzNullReplace.NDec(row("NogyoKazei17G"), False)
        row("NogyoKazei18F") = ShzNullReplace.NDec(row("NogyoKazei18C"), False) - ShzNullReplace.NDec(row("NogyoKazei18G"), False)
        row("NogyoKazei21F") = ShzNullReplace.NDec(row("NogyoKazei21C"), False) - ShzNullReplace.NDec(row("NogyoKazei21G"), False)
        row("NogyoKazei22F") = ShzNullReplace.NDec(row("NogyoKazei22C"), False) - ShzNullReplace.NDec(row("NogyoKazei22G"), False)
        row("NogyoKazei24F") = ShzNullReplace.NDec(row("NogyoKazei24C"), False) - ShzNullReplace.NDec(row("NogyoKazei24G"), False)
        row("NogyoKazei25F") = ShzNullReplace.NDec(row("NogyoKazei25C"), False) - ShzNullReplace.NDec(row("NogyoKazei25G"), False)
        row("NogyoKazei27F") = ShzNullReplace.NDec(row("NogyoKazei27C"), False) - ShzNullReplace.NDec(row("NogyoKazei27D"), False) - ShzNullReplace.NDec(row("NogyoKazei27E"), False) - ShzNullReplace.NDec(row("NogyoKazei27G"), False)
        row("NogyoKazei28F") = ShzNullReplace.NDec(row("NogyoKazei28C"), False) - ShzNullReplace.NDec(row("NogyoKazei28D"), False) - ShzNullReplace.NDec(row("NogyoKazei28E"), False) - ShzNullReplace.NDec(row("NogyoKazei28G"), False)
        row("NogyoKazei29F") = ShzNullReplace.NDec(row("NogyoKazei29C"), False) - ShzNullReplace.NDec(row("NogyoKazei29D"), False) - ShzNullReplace.NDec(row("NogyoKazei29E"), False) - ShzNullReplace.NDec(row("NogyoKazei29G"), False)
        row("NogyoKazei30F") = ShzNullReplace.NDec(row("NogyoKazei30C"), False) - ShzNullReplace.NDec(row("NogyoKazei30D"), False) - ShzNullReplace.NDec(row("NogyoKazei30E"), False) - ShzNullReplace.NDec(row("NogyoKazei30G"), False)

        row("NogyoKazei4A") = ShzNullReplace.NDec(row("NogyoKazei1A"), False) + ShzNullReplace.NDec(row("NogyoKazei2KajiA"), False) + ShzNullReplace.NDec(row("NogyoKazei2JigyoA"), False) + ShzNullReplace.NDec(row("NogyoKazei3A"), False)
        ' 4B leaves out 2Kaji because that line has no B column. 4C, 4D and 4F below each add five
        ' terms instead of four: the same four lines plus Misei.
        row("NogyoKazei4B") = ShzNullReplace.NDec(row("NogyoKazei1B"), False) + ShzNullReplace.NDec(row("NogyoKazei2JigyoB"), False) + ShzNullReplace.NDec(row("NogyoKazei3B"), False)
        ' 4C adds the C values computed above, so it must stay after the C block. Otherwise it
        ' would sum C values left over from before this call.
        row("NogyoKazei4C") = ShzNullReplace.NDec(row("NogyoKazei1C"), False) + ShzNullReplace.NDec(row("NogyoKazei2KajiC"), False) + ShzNullReplace.NDec(row("NogyoKazei2JigyoC"), False) + ShzNullReplace.NDec(row("NogyoKazei3C"), False) + ShzNullReplace.NDec(row("NogyoKazeiMiseiC"), False)
        row("NogyoKazei4D") = ShzNullReplace.NDec(row("NogyoKazei1D"), False) + ShzNullReplace.NDec(row("NogyoKazei2KajiD"), False) + ShzNullReplace.NDec(row("NogyoKazei2JigyoD"), False) + ShzNullReplace.NDec(row("NogyoKazei3D"), False) + ShzNullReplace.NDec(row("NogyoKazeiMiseiD"), False)
        row("NogyoKazei4F") = ShzNullReplace.NDec(row("NogyoKazei1F"), False) + ShzNullReplace.NDec(row("NogyoKazei2KajiF"), False) + ShzNullReplace.NDec(row("NogyoKazei2JigyoF"), False) + ShzNullReplace.NDec(row("NogyoKazei3F"), False) + ShzNullReplace.NDec(row("NogyoKazeiMiseiF"), False)
        ' 5A and 6A are read as stored. 7A = 4A - 5A + 6A, so 4A 4000, 5A 500 and 6A 100 give
        ' 3600.
        row("NogyoKazei7A") = ShzNullReplace.NDec(row("NogyoKazei4A"), False) - ShzNullReplace.NDec(row("NogyoKazei5A"), False) + ShzNullReplace.NDec(row("NogyoKazei6A"), False)

        row("NogyoKazei31A") = ShzNullReplace.NDec(row("NogyoKazei8A"), False) + ShzNullReplace.NDec(row("NogyoKazei9A"), False) + ShzNullReplace.NDec(row("NogyoKazei10A"), False) + ShzNullReplace.NDec(row("NogyoKazei11A"), False) + ShzNullReplace.NDec(row("NogyoKazei12A"), False) + ShzNullReplace.NDec(row("NogyoKazei13A"), False) + ShzNullReplace.NDec(row("NogyoKazei14A"), False) + ShzNullReplace.NDec(row("NogyoKazei15A"), False) + ShzNullReplace.NDec(row("NogyoKazei16A"), False) + ShzNullReplace.NDec(row("NogyoKazei17A"), False) + ShzNullReplace.NDec(row("NogyoKazei18A"), False) + ShzNullReplace.NDec(row("NogyoKazei19A"), False) + ShzNullReplace.NDec(row("NogyoKazei20A"), False) + ShzNullReplace.NDec(row("NogyoKazei21A"), False) + ShzNullReplace.NDec(row("NogyoKazei22A"), False) + ShzNullReplace.NDec(row("NogyoKazei23A"), False) + ShzNullReplace.NDec(row("NogyoKazei24A"), False) + ShzNullReplace.NDec(row("NogyoKazei25A"), False) + ShzNullReplace.NDec(row("NogyoKazei26A"), False) + ShzNullReplace.NDec(row("NogyoKazei27A"), False) + ShzNullReplace.NDec(row("NogyoKazei28A"), False) + ShzNullReplace.NDec(row("NogyoKazei29A"), False) + ShzNullReplace.NDec(row("NogyoKazei30A"), False)
        row("NogyoKazei31B") = ShzNullReplace.NDec(row("NogyoKazei8B"), False) + ShzNullReplace.NDec(row("NogyoKazei9B"), False) + ShzNullReplace.NDec(row("NogyoKazei10B"), False) + ShzNullReplace.NDec(row("NogyoKazei11B"), False) + ShzNullReplace.NDec(row("NogyoKazei12B"), False) + ShzNullReplace.NDec(row("NogyoKazei17B"), False) + ShzNullReplace.NDec(row("NogyoKazei19B"), False) + ShzNullReplace.NDec(row("NogyoKazei20B"), False) + ShzNullReplace.NDec(row("NogyoKazei21B"), False) + ShzNullReplace.NDec(row("NogyoKazei22B"), False) + ShzNullReplace.NDec(row("NogyoKazei23B"), False) + ShzNullReplace.NDec(row("NogyoKazei24B"), False) + ShzNullReplace.NDec(row("NogyoKazei25B"), False) + ShzNullReplace.NDec(row("NogyoKazei26B"), False) + ShzNullReplace.NDec(row("NogyoKazei27B"), False) + ShzNullReplace.NDec(row("NogyoKazei28B"), False) + ShzNullReplace.NDec(row("NogyoKazei29B"), False) + ShzNullReplace.NDec(row("NogyoKazei30B"), False)
        ' 31C covers the 19 lines that have a C: 8 to 18, 21, 22, 24, 25 and 27 to 30. 31F and 31G
        ' below use the same set of lines.
        row("NogyoKazei31C") = ShzNullReplace.NDec(row("NogyoKazei8C"), False) + ShzNullReplace.NDec(row("NogyoKazei9C"), False) + ShzNullReplace.NDec(row("NogyoKazei10C"), False) + ShzNullReplace.NDec(row("NogyoKazei11C"), False) + ShzNullReplace.NDec(row("NogyoKazei12C"), False) + ShzNullReplace.NDec(row("NogyoKazei13C"), False) + ShzNullReplace.NDec(row("NogyoKazei14C"), False) + ShzNullReplace.NDec(row("NogyoKazei15C"), False) + ShzNullReplace.NDec(row("NogyoKazei16C"), False) + ShzNullReplace.NDec(row("NogyoKazei17C"), False) + ShzNullReplace.NDec(row("NogyoKazei18C"), False) + ShzNullReplace.NDec(row("NogyoKazei21C"), False) + ShzNullReplace.NDec(row("NogyoKazei22C"), False) + ShzNullReplace.NDec(row("NogyoKazei24C"), False) + ShzNullReplace.NDec(row("NogyoKazei25C"), False) + ShzNullReplace.NDec(row("NogyoKazei27C"), False) + ShzNullReplace.NDec(row("NogyoKazei28C"), False) + ShzNullReplace.NDec(row("NogyoKazei29C"), False) + ShzNullReplace.NDec(row("NogyoKazei30C"), False)
        row("NogyoKazei31D") = ShzNullReplace.NDec(row("NogyoKazei9D"), False) + ShzNullReplace.NDec(row("NogyoKazei11D"), False) + ShzNullReplace.NDec(row("NogyoKazei12D"), False) + ShzNullReplace.NDec(row("NogyoKazei27D"), False) + ShzNullReplace.NDec(row("NogyoKazei28D"), False) + ShzNullReplace.NDec(row("NogyoKazei29D"), False) + ShzNullReplace.NDec(row("NogyoKazei30D"), False)
        row("NogyoKazei31E") = ShzNullReplace.NDec(row("NogyoKazei9E"), False) + ShzNullReplace.NDec(row("NogyoKazei11E"), False) + ShzNullReplace.NDec(row("NogyoKazei12E"), False) + ShzNullReplace.NDec(row("NogyoKazei27E"), False) + ShzNullReplace.NDec(row("NogyoKazei28E"), False) + ShzNullReplace.NDec(row("NogyoKazei29E"), False) + ShzNullReplace.NDec(row("NogyoKazei30E"), False)
        ' 31F reads the F values written in the F block above, so it has to come after every one
        ' of them.
        row("NogyoKazei31F") = ShzNullReplace.NDec(row("NogyoKazei8F"), False) + ShzNullReplace.NDec(row("NogyoKazei9F"), False) + ShzNullReplace.NDec(row("NogyoKazei10F"), False) + ShzNullReplace.NDec(row("NogyoKazei11F"), False) + ShzNullReplace.NDec(row("NogyoKazei12F"), False) + ShzNullReplace.NDec(row("NogyoKazei13F"), False) + ShzNullReplace.NDec(row("NogyoKazei14F"), False) + ShzNullReplace.NDec(row("NogyoKazei15F"), False) + ShzNullReplace.NDec(row("NogyoKazei16F"), False) + ShzNullReplace.NDec(row("NogyoKazei17F"), False) + ShzNullReplace.NDec(row("NogyoKazei18F"), False) + ShzNullReplace.NDec(row("NogyoKazei21F"), False) + ShzNullReplace.NDec(row("NogyoKazei22F"), False) + ShzNullReplace.NDec(row("NogyoKazei24F"), False) + ShzNullReplace.NDec(row("NogyoKazei25F"), False) + ShzNullReplace.NDec(row("NogyoKazei27F"), False) + ShzNullReplace.NDec(row("NogyoKazei28F"), False) + ShzNullReplace.NDec(row("NogyoKazei29F"), False) + ShzNullReplace.NDec(row("NogyoKazei30F"), False)
        ' The G columns are never written in this function, so 31G is purely a sum of the values
        ' already stored in the row.
        row("NogyoKazei31G") = ShzNullReplace.NDec(row("NogyoKazei8G"), False) + ShzNullReplace.NDec(row("NogyoKazei9G"), False) + ShzNullReplace.NDec(row("NogyoKazei10G"), False) + ShzNullReplace.NDec(row("NogyoKazei11G"), False) + ShzNullReplace.NDec(row("NogyoKazei12G"), False) + ShzNullReplace.NDec(row("NogyoKazei13G"), False) + ShzNullReplace.NDec(row("NogyoKazei14G"), False) + ShzNullReplace.NDec(row("NogyoKazei15G"), False) + ShzNullReplace.NDec(row("NogyoKazei16G"), False) + ShzNullReplace.NDec(row("NogyoKazei17G"), False) + ShzNullReplace.NDec(row("NogyoKazei18G"), False) + ShzNullReplace.NDec(row("NogyoKazei21G"), False) + ShzNullReplace.NDec(row("NogyoKazei22G"), False) + ShzNullReplace.NDec(row("NogyoKazei24G"), False) + ShzNullReplace.NDec(row("NogyoKazei25G"), False) + ShzNullReplace.NDec(row("NogyoKazei27G"), False) + ShzNullReplace.NDec(row("NogyoKazei28G"), False) + ShzNullReplace.NDec(row("NogyoKazei29G"), False) + ShzNullReplace.NDec(row("NogyoKazei30G"), False)

        ' 32A, 33A and 34A are read as stored. For example, 31A 3000, 32A 200, 33A 100 and 34A 50
        ' give 35A 3000 + 200 - 100 - 50 = 3050.
        row("NogyoKazei35A") = ShzNullReplace.NDec(row("NogyoKazei31A"), False) + ShzNullReplace.NDec(row("NogyoKazei32A"), False) - ShzNullReplace.NDec(row("NogyoKazei33A"), False) - ShzNullReplace.NDec(row("NogyoKazei34A"), False)
        ' 36A is the final step because it needs both 7A and 35A, each computed earlier in this
        ' call. With 7A 3600 and 35A 3050 it comes to 550, and a negative result is kept as it is.
        row("NogyoKazei36A") = ShzNullReplace.NDec(row("NogyoKazei7A"), False) - ShzNullReplace.NDec(row("NogyoKazei35A"), False)

        ' Only the local reference is cleared here; the values already written stay in the table.
        ' The DataSet returned by DatasetLimitCheck then replaces ds, and that DataSet is what the
        ' caller receives.
        row = Nothing

        '/* ----------------------------------------------------------------------------
        '/* 農業所得用
        '/* ============================================================================
        ds = DatasetLimitCheck(ds, "T_ShzVR060KazeiNogyo", 99999999999999D, -99999999999999D)
        ' The fourteen-digit bounds of plus or minus 99,999,999,999,999 are applied only after
        ' every total is computed, so intermediate sums are not limited.
        Return ds

    End Function

End Class
