Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

#Region "Public Methods - Calculation"

    Public Function ShzV272KazeiTorihikiJ(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Without the worksheet table, the DataSet goes back unchanged and DatasetLimitCheck
        ' is not called.
        If Not ds.Tables.Contains("T_ShzV272JigyoKazei") Then
            ' In this case the row is not touched, so any C, B or total values that were stored
            ' earlier stay as they were.
            Return ds
        End If

        ' Only the first row is read and written, so the table must hold at least one row or
        ' Rows(0) throws.
        With ds.Tables("T_ShzV272JigyoKazei").Rows(0)
            ' For lines that have both columns, C is A minus B.
            .Item("JigyoKazei1C") = ShzNullReplace.NDec(.Item("JigyoKazei1A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei1B"), False)
            .Item("JigyoKazei3C") = ShzNullReplace.NDec(.Item("JigyoKazei3A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei3B"), False)
            .Item("JigyoKazei8C") = ShzNullReplace.NDec(.Item("JigyoKazei8A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei8B"), False)
            .Item("JigyoKazei9C") = ShzNullReplace.NDec(.Item("JigyoKazei9A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei9B"), False)
            .Item("JigyoKazei10C") = ShzNullReplace.NDec(.Item("JigyoKazei10A"), False)        '計算なし
            .Item("JigyoKazei11C") = ShzNullReplace.NDec(.Item("JigyoKazei11A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei11B"), False)
            .Item("JigyoKazei12C") = ShzNullReplace.NDec(.Item("JigyoKazei12A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei12B"), False)
            .Item("JigyoKazei13C") = ShzNullReplace.NDec(.Item("JigyoKazei13A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei13B"), False)
            .Item("JigyoKazei14C") = ShzNullReplace.NDec(.Item("JigyoKazei14A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei14B"), False)
            .Item("JigyoKazei16C") = ShzNullReplace.NDec(.Item("JigyoKazei16A"), False)        '計算なし
            .Item("JigyoKazei17C") = ShzNullReplace.NDec(.Item("JigyoKazei17A"), False)        '計算なし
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
            .Item("JigyoKazei15B") = ShzNullReplace.NDec(.Item("JigyoKazei15A"), False)        '計算なし
            .Item("JigyoKazei18B") = ShzNullReplace.NDec(.Item("JigyoKazei18A"), False)        '計算なし
            .Item("JigyoKazei22B") = ShzNullReplace.NDec(.Item("JigyoKazei22A"), False)        '計算なし
            .Item("JigyoKazei24B") = ShzNullReplace.NDec(.Item("JigyoKazei24A"), False)        '計算なし
            ' The order matters: 6A reads the 4A just written, and 7A reads that 6A. For
            ' example, 2A=100 and 3A=50 give 4A=150; 5A=30 gives 6A=120; and 1A=1000 gives
            ' 7A=880.
            .Item("JigyoKazei4A") = ShzNullReplace.NDec(.Item("JigyoKazei2A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei3A"), False)
            ' 6A must be computed after 4A because it reads the 4A written in the statement just
            ' above, not the value that was stored when the row came in.
            .Item("JigyoKazei6A") = ShzNullReplace.NDec(.Item("JigyoKazei4A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei5A"), False)
            ' 1A is an input that this method never changes. 7A is therefore simply 1A minus the
            ' 6A just computed.
            .Item("JigyoKazei7A") = ShzNullReplace.NDec(.Item("JigyoKazei1A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei6A"), False)
            ' Adds the A amount of every line from 8 through 31, including the lines that copy
            ' A into B or C.
            .Item("JigyoKazei32A") = ShzNullReplace.NDec(.Item("JigyoKazei8A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei10A"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei11A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13A"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei14A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei15A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei16A"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei17A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei18A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19A"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei20A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei22A"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei23A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei24A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25A"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei26A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei27A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28A"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei29A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei30A"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31A"), False)
            .Item("JigyoKazei32B") = ShzNullReplace.NDec(.Item("JigyoKazei8B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9B"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei11B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13B"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei14B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei15B"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei18B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei19B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20B"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei21B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei22B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei23B"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei24B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26B"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei27B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29B"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei30B"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31B"), False)
            .Item("JigyoKazei32C") = ShzNullReplace.NDec(.Item("JigyoKazei8C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei9C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei10C"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei11C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei12C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei13C"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei14C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei16C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei17C"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei19C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei20C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei21C"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei23C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei25C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei26C"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei27C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei28C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei29C"), False) +
                                        ShzNullReplace.NDec(.Item("JigyoKazei30C"), False) + ShzNullReplace.NDec(.Item("JigyoKazei31C"), False)
            ' This must come after 7A and 32A are written. For example, 7A=880 and 32A=500
            ' give 33A=380.
            .Item("JigyoKazei33A") = ShzNullReplace.NDec(.Item("JigyoKazei7A"), False) - ShzNullReplace.NDec(.Item("JigyoKazei32A"), False)
        End With

        '金額チェック
        ds = DatasetLimitCheck(ds, "T_ShzV272JigyoKazei", 99999999999999D, -99999999999999D)

        ' The value returned is the DataSet that DatasetLimitCheck gives back, which is assigned
        ' to ds on the line above. It is not necessarily the same object the caller passed in, so
        ' callers should use the return value.
        Return ds
    End Function

#End Region

End Class
