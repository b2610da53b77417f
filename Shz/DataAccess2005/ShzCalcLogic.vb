Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic
    ''' <summary>
    ''' Starts as False for each new ShzCalcLogic instance. As a field of a partial class, it is
    ''' visible to members declared in the class's other files.
    ''' </summary>
    Private isF2SecondCalc As Boolean = False

#Region "事業(収入金額及び特別控除額の計算書）"

    ''' <summary>
    ''' Fills the derived columns of T_ShzJigyoKazei and returns the DataSet produced by the limit
    ''' check. The table must exist in ds and hold at least one row. A missing table yields Nothing,
    ''' and Rows(0) on an empty table throws, so callers must prepare the row first. Rows after the
    ''' first are never touched.
    ''' </summary>
    Public Function KazeiTorihikiJ(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        With ds.Tables("T_ShzJigyoKazei").Rows(0)
            ' １C
            .Item("JigyoKazei1C") = ShzNullReplace.NDec(.Item("JigyoKazei1A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei1B"), False)
            ' 3C
            .Item("JigyoKazei3C") = ShzNullReplace.NDec(.Item("JigyoKazei3A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei3B"), False)
            ' 8C
            .Item("JigyoKazei8C") = ShzNullReplace.NDec(.Item("JigyoKazei8A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei8B"), False)
            ' 9C
            .Item("JigyoKazei9C") = ShzNullReplace.NDec(.Item("JigyoKazei9A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei9B"), False)
            ' 10C
            .Item("JigyoKazei10C") = ShzNullReplace.NDec(.Item("JigyoKazei10A"), False)
            ' 11C
            .Item("JigyoKazei11C") = ShzNullReplace.NDec(.Item("JigyoKazei11A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei11B"), False)
            ' 12C
            .Item("JigyoKazei12C") = ShzNullReplace.NDec(.Item("JigyoKazei12A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei12B"), False)
            ' 13C
            .Item("JigyoKazei13C") = ShzNullReplace.NDec(.Item("JigyoKazei13A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei13B"), False)
            ' 14C
            .Item("JigyoKazei14C") = ShzNullReplace.NDec(.Item("JigyoKazei14A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei14B"), False)
            ' 16C
            .Item("JigyoKazei16C") = ShzNullReplace.NDec(.Item("JigyoKazei16A"), False)
            ' 17C
            .Item("JigyoKazei17C") = ShzNullReplace.NDec(.Item("JigyoKazei17A"), False)
            ' 19C
            .Item("JigyoKazei19C") = ShzNullReplace.NDec(.Item("JigyoKazei19A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei19B"), False)
            ' 20C
            .Item("JigyoKazei20C") = ShzNullReplace.NDec(.Item("JigyoKazei20A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei20B"), False)
            ' 21C
            .Item("JigyoKazei21C") = ShzNullReplace.NDec(.Item("JigyoKazei21A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei21B"), False)
            ' 23C
            .Item("JigyoKazei23C") = ShzNullReplace.NDec(.Item("JigyoKazei23A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei23B"), False)
            ' 25C
            .Item("JigyoKazei25C") = ShzNullReplace.NDec(.Item("JigyoKazei25A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei25B"), False)
            ' 26C
            .Item("JigyoKazei26C") = ShzNullReplace.NDec(.Item("JigyoKazei26A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei26B"), False)
            ' 27C
            .Item("JigyoKazei27C") = ShzNullReplace.NDec(.Item("JigyoKazei27A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei27B"), False)
            ' 28C
            .Item("JigyoKazei28C") = ShzNullReplace.NDec(.Item("JigyoKazei28A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei28B"), False)
            ' 29C
            .Item("JigyoKazei29C") = ShzNullReplace.NDec(.Item("JigyoKazei29A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei29B"), False)
            ' 30C
            .Item("JigyoKazei30C") = ShzNullReplace.NDec(.Item("JigyoKazei30A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei30B"), False)
            ' 31C
            .Item("JigyoKazei31C") = ShzNullReplace.NDec(.Item("JigyoKazei31A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei31B"), False)

            ' ############ 損益計算や2列目から計算項目の記述は、チェック出来ない

            .Item("JigyoKazei15B") = ShzNullReplace.NDec(.Item("JigyoKazei15A"), False)
            .Item("JigyoKazei18B") = ShzNullReplace.NDec(.Item("JigyoKazei18A"), False)
            .Item("JigyoKazei22B") = ShzNullReplace.NDec(.Item("JigyoKazei22A"), False)
            .Item("JigyoKazei24B") = ShzNullReplace.NDec(.Item("JigyoKazei24A"), False)

            ' This chain must run in order, since each step reads the cell the step before it
            ' wrote. Example: 2A = 100 and 3A = 20 give 4A = 120; with 5A = 30, 6A = 90; with 1A =
            ' 500, 7A = 410.
            .Item("JigyoKazei4A") = ShzNullReplace.NDec(.Item("JigyoKazei2A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei3A"), False)
            .Item("JigyoKazei6A") = ShzNullReplace.NDec(.Item("JigyoKazei4A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei5A"), False)
            .Item("JigyoKazei7A") = ShzNullReplace.NDec(.Item("JigyoKazei1A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei6A"), False)

            ' 32A
            .Item("JigyoKazei32A") = ShzNullReplace.NDec(.Item("JigyoKazei8A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei10A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei11A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13A"), False) _
                + ShzNullReplace.NDec(.Item("JigyoKazei14A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei15A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei16A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei17A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei18A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei22A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23A"), False) _
                + ShzNullReplace.NDec(.Item("JigyoKazei24A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei27A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31A"), False)
            ' 32B
            .Item("JigyoKazei32B") = ShzNullReplace.NDec(.Item("JigyoKazei8B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei11B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei14B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei15B"), False) _
                + ShzNullReplace.NDec(.Item("JigyoKazei18B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei22B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei24B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei27B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28B"), False) _
                + ShzNullReplace.NDec(.Item("JigyoKazei29B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31B"), False)
            ' 32C
            .Item("JigyoKazei32C") = ShzNullReplace.NDec(.Item("JigyoKazei8C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei10C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei11C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei14C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei16C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei17C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26C"), False) _
                + ShzNullReplace.NDec(.Item("JigyoKazei27C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31C"), False)

            ' 33A
            .Item("JigyoKazei33A") = ShzNullReplace.NDec(.Item("JigyoKazei7A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei32A"), False)

        End With


        ' Called only after every derived cell is written, so the DataSet it receives already
        ' holds all computed totals. The bounds passed for T_ShzJigyoKazei are plus and minus
        ' 99,999,999,999,999 (fourteen digits), and ds is replaced by whatever DatasetLimitCheck
        ' returns.
        ds = DatasetLimitCheck(ds, "T_ShzJigyoKazei", 99999999999999D, -99999999999999D)

        ' Callers should use this return value rather than the DataSet they passed in, because ds
        ' was reassigned from the limit check's result.
        Return (ds)
    End Function

#End Region

End Class
