' Fills the calculated columns of the first row of T_ShzVR060KazeiUriage, using the first rows of
' the Jigyo, Nogyo and Fudosan tables in the same DataSet, then derives totals and tax-exclusive
' amounts inside that row. Each source copy and each F-column difference is skipped when the
' matching ...Kbn column reads True through NBool, so those values stay as they are. Totals are
' computed only after those copies, and later groups reuse earlier results, so the order of the
' blocks matters. The finished table goes through DatasetLimitCheck before the DataSet is
' returned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Shz.Data2005

Partial Public Class ShzCalcLogic

    ''' <summary>
    ''' Works in place on ds: the rows are changed directly, and the DataSet returned is whatever
    ''' DatasetLimitCheck gives back.
    ''' </summary>
    Public Function ShzVR060KazeiUriage(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet

        '特例計算)課税売上割合計算

        If ds.Tables.Contains("T_ShzVR060KazeiUriage") = False Then
            Return (ds)
        End If

        Dim fudosanRow As DataRow
        Dim jigyoRow As DataRow = ds.Tables("T_ShzVR060KazeiJigyo").Rows(0)
        Dim nogyoRow As DataRow = ds.Tables("T_ShzVR060KazeiNogyo").Rows(0)
        fudosanRow = ds.Tables("T_ShzVR060KazeiFudosan").Rows(0)
        Dim uriageRow As DataRow = ds.Tables("T_ShzVR060KazeiUriage").Rows(0)

        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku1DKbn")) Then
            uriageRow("KazeiUriageKingaku1D") = ShzNullReplace.NDec(jigyoRow("JigyoKazei1D"), False)
        End If
        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku1FKbn")) Then
            uriageRow("KazeiUriageKingaku1F") = ShzNullReplace.NDec(jigyoRow("JigyoKazei1F"), False)
        End If
        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku2DKbn")) Then
            uriageRow("KazeiUriageKingaku2D") = ShzNullReplace.NDec(nogyoRow("NogyoKazei4D"), False)
        End If
        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku2FKbn")) Then
            uriageRow("KazeiUriageKingaku2F") = ShzNullReplace.NDec(nogyoRow("NogyoKazei4F"), False)
        End If
        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku3DKbn")) Then
            uriageRow("KazeiUriageKingaku3D") = ShzNullReplace.NDec(fudosanRow("FudosanKazei4D"), False)
        End If
        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku3FKbn")) Then
            uriageRow("KazeiUriageKingaku3F") = ShzNullReplace.NDec(fudosanRow("FudosanKazei4F"), False)
        End If

        uriageRow("KazeiUriageKingaku1") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku1D"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku1F"), False)
        uriageRow("KazeiUriageKingaku2") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku2D"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku2F"), False)
        uriageRow("KazeiUriageKingaku3") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku3D"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku3F"), False)

        ' When not flagged, F is the row total minus its D part; for example, a total of 500 and a
        ' D of 200 give an F of 300.
        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku4FKbn")) Then
            uriageRow("KazeiUriageKingaku4F") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku4"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku4D"), False)
        End If
        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku5FKbn")) Then
            uriageRow("KazeiUriageKingaku5F") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku5"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku5D"), False)
        End If

        uriageRow("KazeiUriageKingaku6") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku4"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku5"), False)
        uriageRow("KazeiUriageKingaku6D") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku4D"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku5D"), False)
        uriageRow("KazeiUriageKingaku6F") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku4F"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku5F"), False)

        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku7FKbn")) Then
            uriageRow("KazeiUriageKingaku7F") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku7"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku7D"), False)
        End If
        If Not ShzNullReplace.NBool(uriageRow("KazeiUriageKingaku8FKbn")) Then
            uriageRow("KazeiUriageKingaku8F") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku8"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku8D"), False)
        End If

        uriageRow("KazeiUriageKingaku9") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku7"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku8"), False)
        uriageRow("KazeiUriageKingaku9D") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku7D"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku8D"), False)
        uriageRow("KazeiUriageKingaku9F") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku7F"), False) - ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku8F"), False)

        uriageRow("KazeiUriageKingaku10") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku1"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku2"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku3"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku6"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku9"), False)
        uriageRow("KazeiUriageKingaku10D") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku1D"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku2D"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku3D"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku6D"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku9D"), False)
        uriageRow("KazeiUriageKingaku10F") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku1F"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku2F"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku3F"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku6F"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku9F"), False)

        ' The D total plus KazeiUriageKariuke11 forms a tax-inclusive amount. The next line
        ' multiplies it by 100, divides by 108 and rounds down to zero decimals, so 1,000 gives
        ' 925.92... and stores 925.
        uriageRow("KazeiUriageZeikomi11") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku10D"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKariuke11"), False)
        uriageRow("KazeiUriageKingaku11") = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(ShzNullReplace.NDec(uriageRow("KazeiUriageZeikomi11"), False) * 100D / 108D, 0)
        ' The F column gets the same conversion with divisor 110, so 1,000 gives 909.09... and
        ' stores 909.
        uriageRow("KazeiUriageZeikomi12") = ShzNullReplace.NDec(uriageRow("KazeiUriageKingaku10F"), False) + ShzNullReplace.NDec(uriageRow("KazeiUriageKariuke12"), False)
        uriageRow("KazeiUriageKingaku12") = Jalnorex.Ixvorio.Framework.Library.Math.RoundDown(ShzNullReplace.NDec(uriageRow("KazeiUriageZeikomi12"), False) * 100D / 110D, 0)

        uriageRow = Nothing

        ' The bounds passed are plus and minus 99,999,999,999,999 for the whole target table, and
        ' the DataSet returned replaces ds.
        ds = DatasetLimitCheck(ds, "T_ShzVR060KazeiUriage", 99999999999999D, -99999999999999D)

        Return ds

    End Function
End Class
