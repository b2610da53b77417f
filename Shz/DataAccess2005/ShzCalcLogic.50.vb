' Computes derived amounts in the first row of T_Shz10PerKazeiUriage from the first rows of
' T_Shz10PerKazeiJigyo, T_Shz10PerKazeiNogyo and T_Shz10PerKazeiFudosan. The steps run in a fixed
' order. First, each D/E/F column that has no Kbn flag set gets a value copied from a source table
' or computed as a remainder. Next come the differences and grand totals, which read those
' columns. Then the tax-inclusive amounts 11 to 13 are scaled by 100/108 or 100/110. Last, the
' table is passed to DatasetLimitCheck and the dataset is returned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Shz.Data2005
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ShzCalcLogic
    ''' <summary>
    ''' Works only on row 0 of each table. When T_Shz10PerKazeiUriage exists, the three source
    ''' tables must also exist and hold at least one row. Otherwise the lookups below fail:
    ''' Tables(name) yields Nothing, or Rows(0) is out of range.
    ''' </summary>
    Public Function Shz10PerKazeiUriage(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        ' Without the target table, the dataset comes back untouched and no source table is read.
        If ds.Tables.Contains("T_Shz10PerKazeiUriage") = False Then
            Return ds
        End If
        ' Only the first row of each source table is used, and any further rows are ignored.
        Dim l_dbrShz10PerKazeiJigyo As DataRow = ds.Tables("T_Shz10PerKazeiJigyo").Rows(0)
        Dim l_dbrShz10PerKazeiNogyo As DataRow = ds.Tables("T_Shz10PerKazeiNogyo").Rows(0)
        Dim l_dbrShz10PerKazeiFudosan As DataRow = ds.Tables("T_Shz10PerKazeiFudosan").Rows(0)

        With ds.Tables("T_Shz10PerKazeiUriage").Rows(0)
            ' Each guarded assignment keeps the stored value when its Kbn column reads true under
            ' NBool, and overwrites it otherwise. Rows 1, 2 and 3 take their D/E/F values from the
            ' Jigyo 1D/1E/1F, Nogyo 4D/4E/4F and Fudosan 4D/4E/4F columns respectively.
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku1DKbn")) Then
                .Item("KazeiUriageKingaku1D") = ShzNullReplace.NDec(l_dbrShz10PerKazeiJigyo.Item("JigyoKazei1D"), False)
            End If
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku1EKbn")) Then
                .Item("KazeiUriageKingaku1E") = ShzNullReplace.NDec(l_dbrShz10PerKazeiJigyo.Item("JigyoKazei1E"), False)
            End If
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku1FKbn")) Then
                .Item("KazeiUriageKingaku1F") = ShzNullReplace.NDec(l_dbrShz10PerKazeiJigyo.Item("JigyoKazei1F"), False)
            End If
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku2DKbn")) Then
                .Item("KazeiUriageKingaku2D") = ShzNullReplace.NDec(l_dbrShz10PerKazeiNogyo.Item("NogyoKazei4D"), False)
            End If
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku2EKbn")) Then
                .Item("KazeiUriageKingaku2E") = ShzNullReplace.NDec(l_dbrShz10PerKazeiNogyo.Item("NogyoKazei4E"), False)
            End If
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku2FKbn")) Then
                .Item("KazeiUriageKingaku2F") = ShzNullReplace.NDec(l_dbrShz10PerKazeiNogyo.Item("NogyoKazei4F"), False)
            End If
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku3DKbn")) Then
                .Item("KazeiUriageKingaku3D") = ShzNullReplace.NDec(l_dbrShz10PerKazeiFudosan.Item("FudosanKazei4D"), False)
            End If
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku3EKbn")) Then
                .Item("KazeiUriageKingaku3E") = ShzNullReplace.NDec(l_dbrShz10PerKazeiFudosan.Item("FudosanKazei4E"), False)
            End If
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku3FKbn")) Then
                .Item("KazeiUriageKingaku3F") = ShzNullReplace.NDec(l_dbrShz10PerKazeiFudosan.Item("FudosanKazei4F"), False)
            End If

            ' For rows 4, 5, 7 and 8, only the F column is derived, as the row total minus D minus
            ' E. For example, 4 = 1,000, 4D = 300 and 4E = 200 give 4F = 500. When the Kbn flag is
            ' true, the entered F is kept, so D + E + F need not equal the total.
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku4FKbn")) Then
                .Item("KazeiUriageKingaku4F") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku4"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku4D"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku4E"), False)
            End If

            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku5FKbn")) Then
                .Item("KazeiUriageKingaku5F") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku5"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku5D"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku5E"), False)
            End If

            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku7FKbn")) Then
                .Item("KazeiUriageKingaku7F") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku7"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku7D"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku7E"), False)
            End If
            If Not ShzNullReplace.NBool(.Item("KazeiUriageKingaku8FKbn")) Then
                .Item("KazeiUriageKingaku8F") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku8"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku8D"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku8E"), False)
            End If

            ' These totals have no Kbn guard and are recomputed on every call. They must follow
            ' the assignments above, because they read the D/E/F values just written.
            .Item("KazeiUriageKingaku1") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku1D"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku1E"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku1F"), False)
            .Item("KazeiUriageKingaku2") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku2D"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku2E"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku2F"), False)
            .Item("KazeiUriageKingaku3") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku3D"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku3E"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku3F"), False)
            ' Row 6 is row 4 minus row 5, and row 9 is row 7 minus row 8, for the total and for
            ' each D/E/F column separately. For example, 4 = 1,000 and 5 = 400 give 6 = 600. The
            ' result is negative when the subtracted row is larger.
            .Item("KazeiUriageKingaku6") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku4"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku5"), False)
            .Item("KazeiUriageKingaku6D") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku4D"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku5D"), False)
            .Item("KazeiUriageKingaku6E") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku4E"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku5E"), False)
            .Item("KazeiUriageKingaku6F") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku4F"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku5F"), False)
            .Item("KazeiUriageKingaku9") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku7"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku8"), False)
            .Item("KazeiUriageKingaku9D") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku7D"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku8D"), False)
            .Item("KazeiUriageKingaku9E") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku7E"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku8E"), False)
            .Item("KazeiUriageKingaku9F") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku7F"), False) - ShzNullReplace.NDec(.Item("KazeiUriageKingaku8F"), False)
            ' Row 10 adds rows 1, 2, 3, 6 and 9 per column. Because 6 and 9 are differences,
            ' amounts in rows 5 and 8 lower the totals. The 10D, 10E and 10F values feed the
            ' calculations below, so these lines must run first.
            .Item("KazeiUriageKingaku10") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku1"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku2"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku3"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku6"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku9"), False)
            .Item("KazeiUriageKingaku10D") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku1D"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku2D"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku3D"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku6D"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku9D"), False)
            .Item("KazeiUriageKingaku10E") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku1E"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku2E"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku3E"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku6E"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku9E"), False)
            .Item("KazeiUriageKingaku10F") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku1F"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku2F"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku3F"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku6F"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKingaku9F"), False)

            ' Each tax-inclusive amount is a row 10 column plus its Kariuke value: 10D goes to 11,
            ' 10E to 12 and 10F to 13.
            .Item("KazeiUriageZeikomi11") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku10D"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKariuke11"), False)
            ' Multiplies by 100 and divides by 108, then passes the result to Math.RoundDown with
            ' 0 digits. For example, a Zeikomi11 of 10,800 gives 1,080,000 / 108 = 10,000. Row 12
            ' uses the same 108 divisor.
            .Item("KazeiUriageKingaku11") = Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageZeikomi11"), False) * 100 / 108, 0)
            .Item("KazeiUriageZeikomi12") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku10E"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKariuke12"), False)
            .Item("KazeiUriageKingaku12") = Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageZeikomi12"), False) * 100 / 108, 0)
            .Item("KazeiUriageZeikomi13") = ShzNullReplace.NDec(.Item("KazeiUriageKingaku10F"), False) + ShzNullReplace.NDec(.Item("KazeiUriageKariuke13"), False)
            ' Row 13 divides by 110 instead of 108. For example, a Zeikomi13 of 11,000 gives
            ' 1,100,000 / 110 = 10,000.
            .Item("KazeiUriageKingaku13") = Math.RoundDown(ShzNullReplace.NDec(.Item("KazeiUriageZeikomi13"), False) * 100 / 110, 0)
        End With

        ' Runs after every write, so the check covers the computed values. It takes bounds of plus
        ' and minus 99,999,999,999,999, and ds is replaced by whatever DatasetLimitCheck returns.
        ds = DatasetLimitCheck(ds, "T_Shz10PerKazeiUriage", 99999999999999D, -99999999999999D)

        Return ds
    End Function

End Class
